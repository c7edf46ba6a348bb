<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvvisiFascicolo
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
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAvvisiFascicolo))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridFascicoli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFascicoli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "SEZIONE"
        Me.GridColumn9.FieldName = "SEZIONE"
        Me.GridColumn9.MaxWidth = 450
        Me.GridColumn9.MinWidth = 450
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 450
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(904, 282)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 261
        Me.SimpleButton1.Text = "Conferma"
        '
        'GridFascicoli
        '
        Me.GridFascicoli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFascicoli.Location = New System.Drawing.Point(12, 12)
        Me.GridFascicoli.MainView = Me.GridViewFascicoli
        Me.GridFascicoli.Name = "GridFascicoli"
        Me.GridFascicoli.Size = New System.Drawing.Size(931, 248)
        Me.GridFascicoli.TabIndex = 260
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
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.GridColumn9
        StyleFormatCondition1.Name = "SCADUTO"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.DarkRed
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[TIPO] = 0"
        StyleFormatCondition1.Rule = FormatConditionRuleValue1
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Name = "PREAVVISO"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = "[TIPO]=1"
        StyleFormatCondition2.Rule = FormatConditionRuleValue2
        Me.GridViewFascicoli.FormatRules.Add(StyleFormatCondition1)
        Me.GridViewFascicoli.FormatRules.Add(StyleFormatCondition2)
        Me.GridViewFascicoli.GridControl = Me.GridFascicoli
        Me.GridViewFascicoli.Name = "GridViewFascicoli"
        Me.GridViewFascicoli.OptionsBehavior.Editable = False
        Me.GridViewFascicoli.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewFascicoli.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewFascicoli.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewFascicoli.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewFascicoli.OptionsView.ShowAutoFilterRow = True
        Me.GridViewFascicoli.OptionsView.ShowGroupPanel = False
        Me.GridViewFascicoli.PaintStyleName = "Skin"
        Me.GridViewFascicoli.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewFascicoli.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GRUPPO"
        Me.GridColumn2.FieldName = "GRUPPO"
        Me.GridColumn2.MaxWidth = 440
        Me.GridColumn2.MinWidth = 440
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 440
        '
        'frmAvvisiFascicolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(953, 333)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GridFascicoli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAvvisiFascicolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Avvisi fascicolo"
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridFascicoli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFascicoli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
End Class

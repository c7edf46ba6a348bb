<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmmElencoAttivita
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
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAmmElencoAttivita))
        Me.GridSezioni = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSezioni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSoloCompletate = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GridSezioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSezioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSoloCompletate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridSezioni
        '
        Me.GridSezioni.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridSezioni.Location = New System.Drawing.Point(12, 12)
        Me.GridSezioni.MainView = Me.GridViewSezioni
        Me.GridSezioni.Name = "GridSezioni"
        Me.GridSezioni.Size = New System.Drawing.Size(995, 422)
        Me.GridSezioni.TabIndex = 231
        Me.GridSezioni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSezioni})
        '
        'GridViewSezioni
        '
        Me.GridViewSezioni.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewSezioni.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewSezioni.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewSezioni.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewSezioni.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewSezioni.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSezioni.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSezioni.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewSezioni.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSezioni.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSezioni.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewSezioni.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSezioni.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewSezioni.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewSezioni.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewSezioni.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewSezioni.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewSezioni.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewSezioni.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewSezioni.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewSezioni.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewSezioni.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewSezioni.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewSezioni.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewSezioni.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewSezioni.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewSezioni.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewSezioni.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewSezioni.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewSezioni.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewSezioni.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewSezioni.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewSezioni.Appearance.Row.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.Row.Options.UseFont = True
        Me.GridViewSezioni.Appearance.Row.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewSezioni.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewSezioni.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewSezioni.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewSezioni.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewSezioni.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewSezioni.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewSezioni.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewSezioni.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewSezioni.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewSezioni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn5})
        Me.GridViewSezioni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Name = "ATTIVITA_SCADUTE"
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.Red
        FormatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.White
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue3.Expression = "[DATA] <= LocalDateTimeToday()"
        GridFormatRule2.Rule = FormatConditionRuleValue3
        Me.GridViewSezioni.FormatRules.Add(GridFormatRule2)
        Me.GridViewSezioni.GridControl = Me.GridSezioni
        Me.GridViewSezioni.Name = "GridViewSezioni"
        Me.GridViewSezioni.OptionsBehavior.Editable = False
        Me.GridViewSezioni.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewSezioni.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewSezioni.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewSezioni.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewSezioni.OptionsView.ShowAutoFilterRow = True
        Me.GridViewSezioni.OptionsView.ShowGroupPanel = False
        Me.GridViewSezioni.PaintStyleName = "Skin"
        Me.GridViewSezioni.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewSezioni.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "AZIENDA"
        Me.GridColumn9.FieldName = "DENOMINAZIONE"
        Me.GridColumn9.MaxWidth = 369
        Me.GridColumn9.MinWidth = 369
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        Me.GridColumn9.Width = 369
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "INCARICATO"
        Me.GridColumn1.FieldName = "INCARICATO"
        Me.GridColumn1.MaxWidth = 150
        Me.GridColumn1.MinWidth = 150
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 150
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "TITOLO"
        Me.GridColumn2.FieldName = "TITOLO"
        Me.GridColumn2.MaxWidth = 300
        Me.GridColumn2.MinWidth = 300
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 300
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "C"
        Me.GridColumn4.FieldName = "COMPLETATA"
        Me.GridColumn4.MaxWidth = 35
        Me.GridColumn4.MinWidth = 35
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 35
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "DATA"
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "DATA"
        Me.GridColumn5.MaxWidth = 100
        Me.GridColumn5.MinWidth = 100
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 100
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(968, 518)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 248
        Me.SimpleButton6.ToolTip = "Chiudi"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(57, 440)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton5.TabIndex = 251
        Me.SimpleButton5.ToolTip = "Cancella"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 440)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 250
        Me.SimpleButton2.ToolTip = "Modifica"
        '
        'chkSoloCompletate
        '
        Me.chkSoloCompletate.EditValue = True
        Me.chkSoloCompletate.Location = New System.Drawing.Point(12, 499)
        Me.chkSoloCompletate.Name = "chkSoloCompletate"
        Me.chkSoloCompletate.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSoloCompletate.Properties.Appearance.Options.UseFont = True
        Me.chkSoloCompletate.Properties.Caption = "Solo attività non completate"
        Me.chkSoloCompletate.Size = New System.Drawing.Size(221, 21)
        Me.chkSoloCompletate.TabIndex = 252
        '
        'frmAmmElencoAttivita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1019, 569)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkSoloCompletate)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.GridSezioni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAmmElencoAttivita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Elenco attività clienti"
        CType(Me.GridSezioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSezioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSoloCompletate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridSezioni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSezioni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkSoloCompletate As DevExpress.XtraEditors.CheckEdit
End Class

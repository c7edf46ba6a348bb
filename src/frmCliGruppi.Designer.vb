<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCliGruppi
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
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCliGruppi))
        Me.GridDomande = New DevExpress.XtraGrid.GridControl()
        Me.GridViewDomande = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.TimerAggiornamento = New System.Windows.Forms.Timer(Me.components)
        CType(Me.GridDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridDomande
        '
        Me.GridDomande.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridDomande.Location = New System.Drawing.Point(12, 12)
        Me.GridDomande.MainView = Me.GridViewDomande
        Me.GridDomande.Name = "GridDomande"
        Me.GridDomande.Size = New System.Drawing.Size(830, 271)
        Me.GridDomande.TabIndex = 230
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
        Me.GridViewDomande.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn4, Me.GridColumn1})
        Me.GridViewDomande.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "VALIDATO"
        FormatConditionRuleValue4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        FormatConditionRuleValue4.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue4.Expression = "[VALIDATO] = 0"
        GridFormatRule1.Rule = FormatConditionRuleValue4
        Me.GridViewDomande.FormatRules.Add(GridFormatRule1)
        Me.GridViewDomande.GridControl = Me.GridDomande
        Me.GridViewDomande.Name = "GridViewDomande"
        Me.GridViewDomande.OptionsBehavior.Editable = False
        Me.GridViewDomande.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewDomande.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewDomande.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewDomande.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewDomande.OptionsView.ShowAutoFilterRow = True
        Me.GridViewDomande.OptionsView.ShowGroupPanel = False
        Me.GridViewDomande.PaintStyleName = "Skin"
        Me.GridViewDomande.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewDomande.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DESCRIZIONE"
        Me.GridColumn9.MaxWidth = 734
        Me.GridColumn9.MinWidth = 734
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 734
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "C"
        Me.GridColumn4.FieldName = "COMPILATO"
        Me.GridColumn4.MaxWidth = 25
        Me.GridColumn4.MinWidth = 25
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 25
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "V"
        Me.GridColumn1.FieldName = "VALIDATO"
        Me.GridColumn1.MaxWidth = 30
        Me.GridColumn1.MinWidth = 30
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 30
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 289)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 250
        Me.SimpleButton2.ToolTip = "Modifica"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(803, 330)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 249
        Me.SimpleButton6.ToolTip = "Chiudi"
        '
        'TimerAggiornamento
        '
        Me.TimerAggiornamento.Interval = 500
        '
        'frmCliGruppi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(854, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.GridDomande)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCliGruppi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmAziGruppi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridDomande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDomande, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridDomande As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDomande As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TimerAggiornamento As System.Windows.Forms.Timer
End Class

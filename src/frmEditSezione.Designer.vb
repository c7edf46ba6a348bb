<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditSezione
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditSezione))
        Me.GridSezioni = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSezioni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridSezioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSezioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridSezioni
        '
        Me.GridSezioni.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridSezioni.Location = New System.Drawing.Point(12, 12)
        Me.GridSezioni.MainView = Me.GridViewSezioni
        Me.GridSezioni.Name = "GridSezioni"
        Me.GridSezioni.Size = New System.Drawing.Size(830, 271)
        Me.GridSezioni.TabIndex = 229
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
        Me.GridViewSezioni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn5, Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridViewSezioni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DESCRIZIONE"
        Me.GridColumn9.MaxWidth = 389
        Me.GridColumn9.MinWidth = 389
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 389
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "TIPOLOGIA"
        Me.GridColumn5.FieldName = "TIPOLOGIA_SEZIONE"
        Me.GridColumn5.MaxWidth = 230
        Me.GridColumn5.MinWidth = 230
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 230
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "ORDINE"
        Me.GridColumn4.FieldName = "ORDINE"
        Me.GridColumn4.MaxWidth = 80
        Me.GridColumn4.MinWidth = 80
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 80
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "B"
        Me.GridColumn1.FieldName = "LIC_B"
        Me.GridColumn1.MaxWidth = 30
        Me.GridColumn1.MinWidth = 30
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 30
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "F"
        Me.GridColumn2.FieldName = "LIC_F"
        Me.GridColumn2.MaxWidth = 30
        Me.GridColumn2.MinWidth = 30
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 30
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "P"
        Me.GridColumn3.FieldName = "LIC_P"
        Me.GridColumn3.MaxWidth = 30
        Me.GridColumn3.MinWidth = 30
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 30
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(82, 289)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton4.TabIndex = 242
        Me.SimpleButton4.ToolTip = "Sposta su"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(37, 289)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton3.TabIndex = 241
        Me.SimpleButton3.ToolTip = "Sposta giù"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(168, 289)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 243
        Me.SimpleButton1.ToolTip = "Aggiungi"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(213, 289)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 244
        Me.SimpleButton2.ToolTip = "Modifica"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(258, 289)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton5.TabIndex = 245
        Me.SimpleButton5.ToolTip = "Cancella"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(803, 313)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 246
        Me.SimpleButton6.ToolTip = "Chiudi"
        '
        'frmEditSezione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(856, 365)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridSezioni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEditSezione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sezioni Fascicolo"
        CType(Me.GridSezioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSezioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridSezioni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSezioni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAziSelezionaFascicolo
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
    'Può essere modificata tramite Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAziSelezionaFascicolo))
        Me.GridFascicoli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFascicoli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PannelloComandi = New System.Windows.Forms.Panel()
        Me.cmdDuplica = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloComandi.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridFascicoli
        '
        Me.GridFascicoli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFascicoli.Location = New System.Drawing.Point(12, 12)
        Me.GridFascicoli.MainView = Me.GridViewFascicoli
        Me.GridFascicoli.Name = "GridFascicoli"
        Me.GridFascicoli.Size = New System.Drawing.Size(830, 271)
        Me.GridFascicoli.TabIndex = 228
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
        Me.GridViewFascicoli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.GridViewFascicoli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn9, Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn1})
        Me.GridViewFascicoli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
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
        'GridColumn7
        '
        Me.GridColumn7.Caption = "ID"
        Me.GridColumn7.FieldName = "ID"
        Me.GridColumn7.MaxWidth = 70
        Me.GridColumn7.MinWidth = 70
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn7.Width = 70
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DESCRIZIONE"
        Me.GridColumn9.MaxWidth = 500
        Me.GridColumn9.MinWidth = 500
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        Me.GridColumn9.Width = 500
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "A"
        Me.GridColumn3.FieldName = "ATTIVA"
        Me.GridColumn3.MaxWidth = 30
        Me.GridColumn3.MinWidth = 30
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 30
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "VERSIONE"
        Me.GridColumn4.FieldName = "VERSIONE"
        Me.GridColumn4.MaxWidth = 80
        Me.GridColumn4.MinWidth = 80
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 80
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "P"
        Me.GridColumn6.FieldName = "PREDEFINITA"
        Me.GridColumn6.MaxWidth = 30
        Me.GridColumn6.MinWidth = 30
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 30
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.Caption = "REVISIONE"
        Me.GridColumn1.FieldName = "REVISIONE"
        Me.GridColumn1.MaxWidth = 80
        Me.GridColumn1.MinWidth = 80
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        Me.GridColumn1.Width = 80
        '
        'PannelloComandi
        '
        Me.PannelloComandi.Controls.Add(Me.cmdDuplica)
        Me.PannelloComandi.Controls.Add(Me.SimpleButton2)
        Me.PannelloComandi.Controls.Add(Me.SimpleButton1)
        Me.PannelloComandi.Controls.Add(Me.SimpleButton5)
        Me.PannelloComandi.Controls.Add(Me.SimpleButton6)
        Me.PannelloComandi.Location = New System.Drawing.Point(12, 289)
        Me.PannelloComandi.Name = "PannelloComandi"
        Me.PannelloComandi.Size = New System.Drawing.Size(283, 47)
        Me.PannelloComandi.TabIndex = 238
        Me.PannelloComandi.Visible = False
        '
        'cmdDuplica
        '
        Me.cmdDuplica.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDuplica.Appearance.Options.UseFont = True
        Me.cmdDuplica.ImageOptions.SvgImage = CType(resources.GetObject("cmdDuplica.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdDuplica.Location = New System.Drawing.Point(164, 3)
        Me.cmdDuplica.Name = "cmdDuplica"
        Me.cmdDuplica.Size = New System.Drawing.Size(39, 40)
        Me.cmdDuplica.TabIndex = 248
        Me.cmdDuplica.ToolTip = "Duplica il fascicolo selezionato"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(48, 3)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 247
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(230, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 246
        Me.SimpleButton1.ToolTip = "Imposta il fascicolo predefinito"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton5.TabIndex = 229
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton6.Location = New System.Drawing.Point(93, 3)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 230
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(800, 311)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton4.TabIndex = 240
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(755, 311)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton3.TabIndex = 239
        '
        'frmAziSelezionaFascicolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(851, 363)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.PannelloComandi)
        Me.Controls.Add(Me.GridFascicoli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAziSelezionaFascicolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona la versione del Fascicolo Aziendale"
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloComandi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridFascicoli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFascicoli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PannelloComandi As Panel
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDuplica As DevExpress.XtraEditors.SimpleButton
End Class

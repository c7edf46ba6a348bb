<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmmGestioneInterventi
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
    'Non utilizzare l'editor del codice per modificarla.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAmmGestioneInterventi))
        Me.GridSezioni = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSezioni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkNonCompletati = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonVediDomanda = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonProfessionisti = New DevExpress.XtraEditors.ButtonEdit()
        Me.chkProfessionista = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridSezioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSezioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNonCompletati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonProfessionisti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProfessionista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridSezioni
        '
        Me.GridSezioni.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridSezioni.Location = New System.Drawing.Point(12, 12)
        Me.GridSezioni.MainView = Me.GridViewSezioni
        Me.GridSezioni.Name = "GridSezioni"
        Me.GridSezioni.Size = New System.Drawing.Size(1080, 456)
        Me.GridSezioni.TabIndex = 232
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
        Me.GridViewSezioni.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.GridViewSezioni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn3, Me.GridColumn9, Me.GridColumn1, Me.GridColumn2, Me.GridColumn10})
        Me.GridViewSezioni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewSezioni.GridControl = Me.GridSezioni
        Me.GridViewSezioni.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DURATA", Nothing, "")})
        Me.GridViewSezioni.Name = "GridViewSezioni"
        Me.GridViewSezioni.OptionsBehavior.Editable = False
        Me.GridViewSezioni.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewSezioni.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewSezioni.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewSezioni.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewSezioni.OptionsView.ShowAutoFilterRow = True
        Me.GridViewSezioni.OptionsView.ShowFooter = True
        Me.GridViewSezioni.OptionsView.ShowGroupPanel = False
        Me.GridViewSezioni.PaintStyleName = "Skin"
        Me.GridViewSezioni.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        Me.GridViewSezioni.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "C"
        Me.GridColumn4.FieldName = "CHIUSO"
        Me.GridColumn4.MaxWidth = 30
        Me.GridColumn4.MinWidth = 30
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 30
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "CP"
        Me.GridColumn5.FieldName = "COMPLETATO"
        Me.GridColumn5.MaxWidth = 30
        Me.GridColumn5.MinWidth = 30
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 30
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "FC"
        Me.GridColumn6.FieldName = "FATTURA_CLIENTE"
        Me.GridColumn6.MaxWidth = 30
        Me.GridColumn6.MinWidth = 30
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 30
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "FP"
        Me.GridColumn7.FieldName = "FATTURA_PROFESSIONISTA"
        Me.GridColumn7.MaxWidth = 30
        Me.GridColumn7.MinWidth = 30
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 30
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "AL"
        Me.GridColumn8.FieldName = "INVIATO_A_CLIENTE"
        Me.GridColumn8.MaxWidth = 30
        Me.GridColumn8.MinWidth = 30
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn8.Width = 30
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "DATA"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "DATA"
        Me.GridColumn3.MaxWidth = 100
        Me.GridColumn3.MinWidth = 100
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        Me.GridColumn3.Width = 100
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "AZIENDA"
        Me.GridColumn9.FieldName = "DENOMINAZIONE"
        Me.GridColumn9.MaxWidth = 180
        Me.GridColumn9.MinWidth = 180
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 180
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "DOMANDA"
        Me.GridColumn1.FieldName = "DOMANDA"
        Me.GridColumn1.MaxWidth = 320
        Me.GridColumn1.MinWidth = 320
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "DOMANDA", "Numero righe {0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        Me.GridColumn1.Width = 320
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "PROFESSIONISTA"
        Me.GridColumn2.FieldName = "NOMINATIVO"
        Me.GridColumn2.MaxWidth = 200
        Me.GridColumn2.MinWidth = 200
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        Me.GridColumn2.Width = 200
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.Caption = "DURATA"
        Me.GridColumn10.FieldName = "DURATA"
        Me.GridColumn10.MaxWidth = 89
        Me.GridColumn10.MinWidth = 89
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DURATA", "{0:0.##}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 89
        '
        'chkNonCompletati
        '
        Me.chkNonCompletati.EditValue = True
        Me.chkNonCompletati.Location = New System.Drawing.Point(279, 512)
        Me.chkNonCompletati.Name = "chkNonCompletati"
        Me.chkNonCompletati.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNonCompletati.Properties.Appearance.Options.UseFont = True
        Me.chkNonCompletati.Properties.Caption = "Solo non completati"
        Me.chkNonCompletati.Size = New System.Drawing.Size(222, 21)
        Me.chkNonCompletati.TabIndex = 233
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(1053, 542)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 361
        Me.SimpleButton2.ToolTip = "Conferma"
        '
        'ButtonVediDomanda
        '
        Me.ButtonVediDomanda.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVediDomanda.Appearance.Options.UseFont = True
        Me.ButtonVediDomanda.ImageOptions.SvgImage = CType(resources.GetObject("ButtonVediDomanda.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonVediDomanda.Location = New System.Drawing.Point(12, 474)
        Me.ButtonVediDomanda.Name = "ButtonVediDomanda"
        Me.ButtonVediDomanda.Size = New System.Drawing.Size(39, 40)
        Me.ButtonVediDomanda.TabIndex = 362
        Me.ButtonVediDomanda.ToolTip = "Apri domanda"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(78, 474)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 363
        Me.SimpleButton1.ToolTip = "Apri intervento"
        '
        'ButtonProfessionisti
        '
        Me.ButtonProfessionisti.Location = New System.Drawing.Point(470, 484)
        Me.ButtonProfessionisti.Name = "ButtonProfessionisti"
        Me.ButtonProfessionisti.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProfessionisti.Properties.Appearance.Options.UseFont = True
        Me.ButtonProfessionisti.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonProfessionisti.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonProfessionisti.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonProfessionisti.Properties.ReadOnly = True
        Me.ButtonProfessionisti.Size = New System.Drawing.Size(392, 22)
        Me.ButtonProfessionisti.TabIndex = 364
        '
        'chkProfessionista
        '
        Me.chkProfessionista.Location = New System.Drawing.Point(279, 483)
        Me.chkProfessionista.Name = "chkProfessionista"
        Me.chkProfessionista.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProfessionista.Properties.Appearance.Options.UseFont = True
        Me.chkProfessionista.Properties.Caption = "Singolo professionista"
        Me.chkProfessionista.Size = New System.Drawing.Size(185, 21)
        Me.chkProfessionista.TabIndex = 365
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton3.Location = New System.Drawing.Point(123, 474)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton3.TabIndex = 366
        Me.SimpleButton3.ToolTip = "Assegna ad altro professionista"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(168, 474)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton4.TabIndex = 367
        Me.SimpleButton4.ToolTip = "Elimina intervento"
        '
        'frmAmmGestioneInterventi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1104, 595)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.chkProfessionista)
        Me.Controls.Add(Me.ButtonProfessionisti)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.ButtonVediDomanda)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.chkNonCompletati)
        Me.Controls.Add(Me.GridSezioni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAmmGestioneInterventi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Interventi"
        CType(Me.GridSezioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSezioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNonCompletati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonProfessionisti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProfessionista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridSezioni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSezioni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkNonCompletati As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonVediDomanda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ButtonProfessionisti As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents chkProfessionista As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
End Class

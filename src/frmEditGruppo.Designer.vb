<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditGruppo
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
    'Non modificarla nell'editor del codice. Reimpostazioni modifiche nei componenti
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditGruppo))
        Me.GridDomande = New DevExpress.XtraGrid.GridControl()
        Me.GridViewDomande = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.txtDescrizione = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.chkLicB = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicF = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicP = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDomande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridDomande
        '
        Me.GridDomande.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridDomande.Location = New System.Drawing.Point(12, 135)
        Me.GridDomande.MainView = Me.GridViewDomande
        Me.GridDomande.Name = "GridDomande"
        Me.GridDomande.Size = New System.Drawing.Size(830, 271)
        Me.GridDomande.TabIndex = 229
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
        Me.GridViewDomande.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GridViewDomande.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridViewDomande.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        Me.GridColumn9.MaxWidth = 619
        Me.GridColumn9.MinWidth = 619
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 619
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
        Me.GridColumn1.VisibleIndex = 2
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
        Me.GridColumn2.VisibleIndex = 3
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
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 30
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton4.Location = New System.Drawing.Point(82, 412)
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
        Me.SimpleButton3.Location = New System.Drawing.Point(37, 412)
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
        Me.SimpleButton1.Location = New System.Drawing.Point(168, 412)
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
        Me.SimpleButton2.Location = New System.Drawing.Point(213, 412)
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
        Me.SimpleButton5.Location = New System.Drawing.Point(258, 412)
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
        Me.SimpleButton6.Location = New System.Drawing.Point(803, 442)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton6.TabIndex = 246
        Me.SimpleButton6.ToolTip = "Chiudi"
        '
        'txtDescrizione
        '
        Me.txtDescrizione.EnterMoveNextControl = True
        Me.txtDescrizione.Location = New System.Drawing.Point(155, 19)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDescrizione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescrizione.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizione.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtDescrizione.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtDescrizione.Properties.HideSelection = False
        Me.txtDescrizione.Properties.MaxLength = 200
        Me.txtDescrizione.Size = New System.Drawing.Size(687, 20)
        Me.txtDescrizione.TabIndex = 248
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 21)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(103, 15)
        Me.LabelControl6.TabIndex = 247
        Me.LabelControl6.Text = "Descrizione Sezione"
        '
        'chkLicB
        '
        Me.chkLicB.EditValue = True
        Me.chkLicB.Location = New System.Drawing.Point(155, 45)
        Me.chkLicB.Name = "chkLicB"
        Me.chkLicB.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicB.Properties.Appearance.Options.UseFont = True
        Me.chkLicB.Properties.Caption = "Licenza Base"
        Me.chkLicB.Size = New System.Drawing.Size(122, 21)
        Me.chkLicB.TabIndex = 249
        '
        'chkLicF
        '
        Me.chkLicF.EditValue = True
        Me.chkLicF.Location = New System.Drawing.Point(283, 45)
        Me.chkLicF.Name = "chkLicF"
        Me.chkLicF.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicF.Properties.Appearance.Options.UseFont = True
        Me.chkLicF.Properties.Caption = "Licenza Full"
        Me.chkLicF.Size = New System.Drawing.Size(122, 21)
        Me.chkLicF.TabIndex = 250
        '
        'chkLicP
        '
        Me.chkLicP.EditValue = True
        Me.chkLicP.Location = New System.Drawing.Point(411, 45)
        Me.chkLicP.Name = "chkLicP"
        Me.chkLicP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicP.Properties.Appearance.Options.UseFont = True
        Me.chkLicP.Properties.Caption = "Licenza Plus"
        Me.chkLicP.Size = New System.Drawing.Size(122, 21)
        Me.chkLicP.TabIndex = 251
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(803, 72)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 252
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(758, 72)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 253
        '
        'frmEditGruppo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(856, 494)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.chkLicP)
        Me.Controls.Add(Me.chkLicF)
        Me.Controls.Add(Me.chkLicB)
        Me.Controls.Add(Me.txtDescrizione)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridDomande)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEditGruppo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione gruppi sezione"
        CType(Me.GridDomande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDomande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridDomande As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDomande As DevExpress.XtraGrid.Views.Grid.GridView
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
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkLicB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicF As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
End Class

Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Svg
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditDomande
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditDomande))
        Me.GridFascicoli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFascicoli = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.chkAllegati = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAllegatoSingolo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNote = New DevExpress.XtraEditors.CheckEdit()
        Me.chkScadenza = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFrequenza = New DevExpress.XtraEditors.CheckEdit()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtDescrizioneAllegato = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAllegati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAllegatoSingolo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFrequenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizioneAllegato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridFascicoli
        '
        Me.GridFascicoli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridFascicoli.Location = New System.Drawing.Point(12, 247)
        Me.GridFascicoli.MainView = Me.GridViewFascicoli
        Me.GridFascicoli.Name = "GridFascicoli"
        Me.GridFascicoli.Size = New System.Drawing.Size(830, 287)
        Me.GridFascicoli.TabIndex = 229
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
        Me.GridViewFascicoli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridViewFascicoli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DOMANDA"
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
        Me.SimpleButton4.Location = New System.Drawing.Point(82, 540)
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
        Me.SimpleButton3.Location = New System.Drawing.Point(37, 540)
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
        Me.SimpleButton1.Location = New System.Drawing.Point(278, 540)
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
        Me.SimpleButton2.Location = New System.Drawing.Point(323, 540)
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
        Me.SimpleButton5.Location = New System.Drawing.Point(368, 540)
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
        Me.SimpleButton6.Location = New System.Drawing.Point(803, 570)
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
        Me.txtDescrizione.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescrizione.Properties.HideSelection = False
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
        Me.LabelControl6.Text = "Descrizione Gruppo"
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
        Me.SimpleButton7.Location = New System.Drawing.Point(803, 181)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 252
        Me.SimpleButton7.ToolTip = "Recupera dati precedenti"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(758, 181)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 253
        Me.SimpleButton8.ToolTip = "Memorizza"
        '
        'chkAllegati
        '
        Me.chkAllegati.Location = New System.Drawing.Point(12, 154)
        Me.chkAllegati.Name = "chkAllegati"
        Me.chkAllegati.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllegati.Properties.Appearance.Options.UseFont = True
        Me.chkAllegati.Properties.Caption = "Inserisci Allegati"
        Me.chkAllegati.Size = New System.Drawing.Size(131, 21)
        Me.chkAllegati.TabIndex = 254
        '
        'chkAllegatoSingolo
        '
        Me.chkAllegatoSingolo.Location = New System.Drawing.Point(186, 154)
        Me.chkAllegatoSingolo.Name = "chkAllegatoSingolo"
        Me.chkAllegatoSingolo.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllegatoSingolo.Properties.Appearance.Options.UseFont = True
        Me.chkAllegatoSingolo.Properties.Caption = "Allegato singolo"
        Me.chkAllegatoSingolo.Size = New System.Drawing.Size(131, 21)
        Me.chkAllegatoSingolo.TabIndex = 255
        '
        'chkNote
        '
        Me.chkNote.Location = New System.Drawing.Point(12, 181)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNote.Properties.Appearance.Options.UseFont = True
        Me.chkNote.Properties.Caption = "Permetti annotazioni"
        Me.chkNote.Size = New System.Drawing.Size(168, 21)
        Me.chkNote.TabIndex = 256
        '
        'chkScadenza
        '
        Me.chkScadenza.Location = New System.Drawing.Point(186, 181)
        Me.chkScadenza.Name = "chkScadenza"
        Me.chkScadenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScadenza.Properties.Appearance.Options.UseFont = True
        Me.chkScadenza.Properties.Caption = "Gestisci scadenza allegati"
        Me.chkScadenza.Size = New System.Drawing.Size(203, 21)
        Me.chkScadenza.TabIndex = 257
        '
        'chkFrequenza
        '
        Me.chkFrequenza.Location = New System.Drawing.Point(395, 181)
        Me.chkFrequenza.Name = "chkFrequenza"
        Me.chkFrequenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFrequenza.Properties.Appearance.Options.UseFont = True
        Me.chkFrequenza.Properties.Caption = "Gestisci frequenza di aggiornamento documenti"
        Me.chkFrequenza.Size = New System.Drawing.Size(346, 21)
        Me.chkFrequenza.TabIndex = 258
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtDescrizioneAllegato
        '
        Me.txtDescrizioneAllegato.Location = New System.Drawing.Point(155, 72)
        Me.txtDescrizioneAllegato.Name = "txtDescrizioneAllegato"
        Me.txtDescrizioneAllegato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizioneAllegato.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizioneAllegato.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizioneAllegato.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizioneAllegato.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizioneAllegato.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizioneAllegato.Size = New System.Drawing.Size(687, 74)
        Me.txtDescrizioneAllegato.TabIndex = 260
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(113, 15)
        Me.LabelControl1.TabIndex = 261
        Me.LabelControl1.Text = "Descrizione allegato/i"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton9.Location = New System.Drawing.Point(168, 540)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton9.TabIndex = 262
        Me.SimpleButton9.ToolTip = "Forza un riordino delle domande"
        '
        'frmEditDomande
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(856, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.txtDescrizioneAllegato)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.chkFrequenza)
        Me.Controls.Add(Me.chkScadenza)
        Me.Controls.Add(Me.chkNote)
        Me.Controls.Add(Me.chkAllegatoSingolo)
        Me.Controls.Add(Me.chkAllegati)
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
        Me.Controls.Add(Me.GridFascicoli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEditDomande"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione domande gruppo"
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAllegati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAllegatoSingolo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFrequenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizioneAllegato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridFascicoli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFascicoli As DevExpress.XtraGrid.Views.Grid.GridView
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
    Friend WithEvents chkAllegati As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAllegatoSingolo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNote As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkScadenza As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFrequenza As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Timer1 As Timer
    Friend WithEvents txtDescrizioneAllegato As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
End Class

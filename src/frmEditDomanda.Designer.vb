<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditDomanda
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditDomanda))
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.chkLicP = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicF = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicB = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNote = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkApprofondimento = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDomanda = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAnnotazioni = New DevExpress.XtraEditors.CheckEdit()
        Me.PannelloDomandaApprofondimento = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDomandaApprofondimento = New DevExpress.XtraEditors.MemoEdit()
        Me.chkM1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chkM2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkM3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkM4 = New DevExpress.XtraEditors.CheckEdit()
        Me.GridModelli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewModelli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkApprofondimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomanda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAnnotazioni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloDomandaApprofondimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloDomandaApprofondimento.SuspendLayout()
        CType(Me.txtDomandaApprofondimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(20, 15)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 15)
        Me.LabelControl6.TabIndex = 249
        Me.LabelControl6.Text = "Domanda"
        '
        'chkLicP
        '
        Me.chkLicP.EditValue = True
        Me.chkLicP.Location = New System.Drawing.Point(419, 94)
        Me.chkLicP.Name = "chkLicP"
        Me.chkLicP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicP.Properties.Appearance.Options.UseFont = True
        Me.chkLicP.Properties.Caption = "Licenza Plus"
        Me.chkLicP.Size = New System.Drawing.Size(122, 21)
        Me.chkLicP.TabIndex = 3
        '
        'chkLicF
        '
        Me.chkLicF.EditValue = True
        Me.chkLicF.Location = New System.Drawing.Point(291, 94)
        Me.chkLicF.Name = "chkLicF"
        Me.chkLicF.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicF.Properties.Appearance.Options.UseFont = True
        Me.chkLicF.Properties.Caption = "Licenza Full"
        Me.chkLicF.Size = New System.Drawing.Size(122, 21)
        Me.chkLicF.TabIndex = 2
        '
        'chkLicB
        '
        Me.chkLicB.EditValue = True
        Me.chkLicB.Location = New System.Drawing.Point(163, 94)
        Me.chkLicB.Name = "chkLicB"
        Me.chkLicB.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicB.Properties.Appearance.Options.UseFont = True
        Me.chkLicB.Properties.Caption = "Licenza Base"
        Me.chkLicB.Size = New System.Drawing.Size(122, 21)
        Me.chkLicB.TabIndex = 1
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(163, 121)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.Appearance.Options.UseFont = True
        Me.txtNote.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNote.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNote.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNote.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNote.Size = New System.Drawing.Size(687, 88)
        Me.txtNote.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(20, 123)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(102, 15)
        Me.LabelControl1.TabIndex = 256
        Me.LabelControl1.Text = "Istruzioni domanda"
        '
        'chkApprofondimento
        '
        Me.chkApprofondimento.Location = New System.Drawing.Point(163, 215)
        Me.chkApprofondimento.Name = "chkApprofondimento"
        Me.chkApprofondimento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkApprofondimento.Properties.Appearance.Options.UseFont = True
        Me.chkApprofondimento.Properties.Caption = "Domanda di approfondimento per supporto"
        Me.chkApprofondimento.Size = New System.Drawing.Size(399, 21)
        Me.chkApprofondimento.TabIndex = 5
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(766, 500)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 6
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(811, 500)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 7
        '
        'txtDomanda
        '
        Me.txtDomanda.Location = New System.Drawing.Point(163, 13)
        Me.txtDomanda.Name = "txtDomanda"
        Me.txtDomanda.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomanda.Properties.Appearance.Options.UseFont = True
        Me.txtDomanda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDomanda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomanda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDomanda.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDomanda.Size = New System.Drawing.Size(687, 75)
        Me.txtDomanda.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(304, 317)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(156, 15)
        Me.LabelControl8.TabIndex = 305
        Me.LabelControl8.Text = "Modelli proposti in download"
        '
        'chkAnnotazioni
        '
        Me.chkAnnotazioni.Location = New System.Drawing.Point(20, 311)
        Me.chkAnnotazioni.Name = "chkAnnotazioni"
        Me.chkAnnotazioni.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAnnotazioni.Properties.Appearance.Options.UseFont = True
        Me.chkAnnotazioni.Properties.Caption = "Permetti di inserire delle annotazioni"
        Me.chkAnnotazioni.Size = New System.Drawing.Size(278, 21)
        Me.chkAnnotazioni.TabIndex = 307
        '
        'PannelloDomandaApprofondimento
        '
        Me.PannelloDomandaApprofondimento.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloDomandaApprofondimento.Controls.Add(Me.LabelControl2)
        Me.PannelloDomandaApprofondimento.Controls.Add(Me.txtDomandaApprofondimento)
        Me.PannelloDomandaApprofondimento.Location = New System.Drawing.Point(2, 240)
        Me.PannelloDomandaApprofondimento.Name = "PannelloDomandaApprofondimento"
        Me.PannelloDomandaApprofondimento.Size = New System.Drawing.Size(852, 65)
        Me.PannelloDomandaApprofondimento.TabIndex = 308
        Me.PannelloDomandaApprofondimento.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(18, 7)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(111, 15)
        Me.LabelControl2.TabIndex = 258
        Me.LabelControl2.Text = "Domanda aggiuntiva"
        '
        'txtDomandaApprofondimento
        '
        Me.txtDomandaApprofondimento.Location = New System.Drawing.Point(161, 5)
        Me.txtDomandaApprofondimento.Name = "txtDomandaApprofondimento"
        Me.txtDomandaApprofondimento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomandaApprofondimento.Properties.Appearance.Options.UseFont = True
        Me.txtDomandaApprofondimento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDomandaApprofondimento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDomandaApprofondimento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDomandaApprofondimento.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDomandaApprofondimento.Size = New System.Drawing.Size(686, 54)
        Me.txtDomandaApprofondimento.TabIndex = 257
        '
        'chkM1
        '
        Me.chkM1.EditValue = True
        Me.chkM1.Location = New System.Drawing.Point(20, 470)
        Me.chkM1.Name = "chkM1"
        Me.chkM1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM1.Properties.Appearance.Options.UseFont = True
        Me.chkM1.Properties.Caption = "A"
        Me.chkM1.Size = New System.Drawing.Size(58, 21)
        Me.chkM1.TabIndex = 309
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(20, 443)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(253, 15)
        Me.LabelControl3.TabIndex = 310
        Me.LabelControl3.Text = "Obbligatorio per le seguenti tipologie di aziende"
        '
        'chkM2
        '
        Me.chkM2.EditValue = True
        Me.chkM2.Location = New System.Drawing.Point(20, 497)
        Me.chkM2.Name = "chkM2"
        Me.chkM2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM2.Properties.Appearance.Options.UseFont = True
        Me.chkM2.Properties.Caption = "B"
        Me.chkM2.Size = New System.Drawing.Size(58, 21)
        Me.chkM2.TabIndex = 311
        '
        'chkM3
        '
        Me.chkM3.EditValue = True
        Me.chkM3.Location = New System.Drawing.Point(112, 470)
        Me.chkM3.Name = "chkM3"
        Me.chkM3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM3.Properties.Appearance.Options.UseFont = True
        Me.chkM3.Properties.Caption = "C"
        Me.chkM3.Size = New System.Drawing.Size(58, 21)
        Me.chkM3.TabIndex = 312
        '
        'chkM4
        '
        Me.chkM4.EditValue = True
        Me.chkM4.Location = New System.Drawing.Point(112, 497)
        Me.chkM4.Name = "chkM4"
        Me.chkM4.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM4.Properties.Appearance.Options.UseFont = True
        Me.chkM4.Properties.Caption = "D"
        Me.chkM4.Size = New System.Drawing.Size(58, 21)
        Me.chkM4.TabIndex = 313
        '
        'GridModelli
        '
        Me.GridModelli.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridModelli.Location = New System.Drawing.Point(467, 313)
        Me.GridModelli.MainView = Me.GridViewModelli
        Me.GridModelli.Name = "GridModelli"
        Me.GridModelli.Size = New System.Drawing.Size(383, 133)
        Me.GridModelli.TabIndex = 314
        Me.GridModelli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewModelli})
        '
        'GridViewModelli
        '
        Me.GridViewModelli.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewModelli.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewModelli.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewModelli.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewModelli.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewModelli.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewModelli.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewModelli.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewModelli.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewModelli.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewModelli.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewModelli.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewModelli.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewModelli.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewModelli.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewModelli.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewModelli.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewModelli.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewModelli.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewModelli.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewModelli.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewModelli.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewModelli.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewModelli.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.GridViewModelli.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewModelli.Appearance.Row.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.Row.Options.UseFont = True
        Me.GridViewModelli.Appearance.Row.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.Row.Options.UseTextOptions = True
        Me.GridViewModelli.Appearance.Row.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridViewModelli.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewModelli.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewModelli.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewModelli.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewModelli.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewModelli.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewModelli.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewModelli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridViewModelli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9})
        Me.GridViewModelli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewModelli.GridControl = Me.GridModelli
        Me.GridViewModelli.Name = "GridViewModelli"
        Me.GridViewModelli.OptionsBehavior.Editable = False
        Me.GridViewModelli.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewModelli.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewModelli.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewModelli.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewModelli.OptionsView.ShowAutoFilterRow = True
        Me.GridViewModelli.OptionsView.ShowGroupPanel = False
        Me.GridViewModelli.PaintStyleName = "Skin"
        Me.GridViewModelli.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveHorzScroll
        Me.GridViewModelli.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "DESCRIZIONE"
        Me.GridColumn9.FieldName = "DESCRIZIONE"
        Me.GridColumn9.MaxWidth = 343
        Me.GridColumn9.MinWidth = 343
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 343
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(557, 451)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton5.TabIndex = 317
        Me.SimpleButton5.ToolTip = "Cancella"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(512, 451)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton2.TabIndex = 316
        Me.SimpleButton2.ToolTip = "Modifica descrizione"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(467, 451)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton1.TabIndex = 315
        Me.SimpleButton1.ToolTip = "Aggiungi"
        '
        'frmEditDomanda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(859, 552)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GridModelli)
        Me.Controls.Add(Me.chkM4)
        Me.Controls.Add(Me.chkM3)
        Me.Controls.Add(Me.chkM2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.chkM1)
        Me.Controls.Add(Me.PannelloDomandaApprofondimento)
        Me.Controls.Add(Me.chkAnnotazioni)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtDomanda)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.chkApprofondimento)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.chkLicP)
        Me.Controls.Add(Me.chkLicF)
        Me.Controls.Add(Me.chkLicB)
        Me.Controls.Add(Me.LabelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEditDomanda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit Domanda"
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkApprofondimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomanda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAnnotazioni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloDomandaApprofondimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloDomandaApprofondimento.ResumeLayout(False)
        Me.PannelloDomandaApprofondimento.PerformLayout()
        CType(Me.txtDomandaApprofondimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkLicP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicF As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNote As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkApprofondimento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDomanda As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAnnotazioni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PannelloDomandaApprofondimento As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDomandaApprofondimento As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkM1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkM2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkM3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkM4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridModelli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewModelli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditUtenteNuovo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditUtenteNuovo))
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUSERNAME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVerificaPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAttivo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAMMINISTRATORE = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCAMBIOPASSWORD = New DevExpress.XtraEditors.CheckEdit()
        Me.GridControlCategorie = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCategorie = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtUSERNAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVerificaPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAttivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAMMINISTRATORE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCAMBIOPASSWORD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlCategorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCategorie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(637, 383)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl2.TabIndex = 308
        Me.LabelControl2.Text = "F9"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(590, 383)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl3.TabIndex = 307
        Me.LabelControl3.Text = "F10"
        '
        'txtUSERNAME
        '
        Me.txtUSERNAME.EnterMoveNextControl = True
        Me.txtUSERNAME.Location = New System.Drawing.Point(113, 18)
        Me.txtUSERNAME.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtUSERNAME.Name = "txtUSERNAME"
        Me.txtUSERNAME.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtUSERNAME.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtUSERNAME.Properties.Appearance.Options.UseBackColor = True
        Me.txtUSERNAME.Properties.Appearance.Options.UseFont = True
        Me.txtUSERNAME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtUSERNAME.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtUSERNAME.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtUSERNAME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtUSERNAME.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtUSERNAME.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtUSERNAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtUSERNAME.Properties.HideSelection = False
        Me.txtUSERNAME.Properties.MaxLength = 50
        Me.txtUSERNAME.Size = New System.Drawing.Size(422, 20)
        Me.txtUSERNAME.TabIndex = 310
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(10, 20)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 15)
        Me.LabelControl6.TabIndex = 309
        Me.LabelControl6.Text = "Nome Utente"
        '
        'txtVerificaPassword
        '
        Me.txtVerificaPassword.EnterMoveNextControl = True
        Me.txtVerificaPassword.Location = New System.Drawing.Point(113, 68)
        Me.txtVerificaPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtVerificaPassword.Name = "txtVerificaPassword"
        Me.txtVerificaPassword.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtVerificaPassword.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtVerificaPassword.Properties.Appearance.Options.UseBackColor = True
        Me.txtVerificaPassword.Properties.Appearance.Options.UseFont = True
        Me.txtVerificaPassword.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtVerificaPassword.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtVerificaPassword.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtVerificaPassword.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVerificaPassword.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVerificaPassword.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVerificaPassword.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVerificaPassword.Properties.HideSelection = False
        Me.txtVerificaPassword.Properties.MaxLength = 200
        Me.txtVerificaPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtVerificaPassword.Size = New System.Drawing.Size(226, 20)
        Me.txtVerificaPassword.TabIndex = 314
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 70)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(92, 15)
        Me.LabelControl1.TabIndex = 313
        Me.LabelControl1.Text = "Verifica Password"
        '
        'txtPassword
        '
        Me.txtPassword.EnterMoveNextControl = True
        Me.txtPassword.Location = New System.Drawing.Point(113, 43)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPassword.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPassword.Properties.Appearance.Options.UseBackColor = True
        Me.txtPassword.Properties.Appearance.Options.UseFont = True
        Me.txtPassword.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPassword.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPassword.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtPassword.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPassword.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPassword.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtPassword.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPassword.Properties.HideSelection = False
        Me.txtPassword.Properties.MaxLength = 200
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(226, 20)
        Me.txtPassword.TabIndex = 312
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(10, 45)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(50, 15)
        Me.LabelControl4.TabIndex = 311
        Me.LabelControl4.Text = "Password"
        '
        'chkAttivo
        '
        Me.chkAttivo.EditValue = True
        Me.chkAttivo.Location = New System.Drawing.Point(10, 101)
        Me.chkAttivo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkAttivo.Name = "chkAttivo"
        Me.chkAttivo.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAttivo.Properties.Appearance.Options.UseFont = True
        Me.chkAttivo.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAttivo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkAttivo.Properties.Caption = "Attivo"
        Me.chkAttivo.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkAttivo.Size = New System.Drawing.Size(70, 21)
        Me.chkAttivo.TabIndex = 315
        '
        'chkAMMINISTRATORE
        '
        Me.chkAMMINISTRATORE.Location = New System.Drawing.Point(358, 101)
        Me.chkAMMINISTRATORE.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkAMMINISTRATORE.Name = "chkAMMINISTRATORE"
        Me.chkAMMINISTRATORE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAMMINISTRATORE.Properties.Appearance.Options.UseFont = True
        Me.chkAMMINISTRATORE.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAMMINISTRATORE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkAMMINISTRATORE.Properties.Caption = "Amministratore"
        Me.chkAMMINISTRATORE.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkAMMINISTRATORE.Size = New System.Drawing.Size(115, 21)
        Me.chkAMMINISTRATORE.TabIndex = 316
        '
        'chkCAMBIOPASSWORD
        '
        Me.chkCAMBIOPASSWORD.EditValue = True
        Me.chkCAMBIOPASSWORD.Location = New System.Drawing.Point(89, 101)
        Me.chkCAMBIOPASSWORD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkCAMBIOPASSWORD.Name = "chkCAMBIOPASSWORD"
        Me.chkCAMBIOPASSWORD.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCAMBIOPASSWORD.Properties.Appearance.Options.UseFont = True
        Me.chkCAMBIOPASSWORD.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCAMBIOPASSWORD.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.chkCAMBIOPASSWORD.Properties.Caption = "Cambio password al prossimo accesso"
        Me.chkCAMBIOPASSWORD.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkCAMBIOPASSWORD.Size = New System.Drawing.Size(250, 21)
        Me.chkCAMBIOPASSWORD.TabIndex = 317
        '
        'GridControlCategorie
        '
        Me.GridControlCategorie.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControlCategorie.Location = New System.Drawing.Point(10, 139)
        Me.GridControlCategorie.MainView = Me.GridViewCategorie
        Me.GridControlCategorie.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControlCategorie.Name = "GridControlCategorie"
        Me.GridControlCategorie.Size = New System.Drawing.Size(654, 236)
        Me.GridControlCategorie.TabIndex = 318
        Me.GridControlCategorie.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCategorie})
        '
        'GridViewCategorie
        '
        Me.GridViewCategorie.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewCategorie.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridViewCategorie.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewCategorie.Appearance.Empty.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridViewCategorie.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridViewCategorie.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewCategorie.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewCategorie.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewCategorie.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewCategorie.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewCategorie.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridViewCategorie.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewCategorie.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridViewCategorie.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridViewCategorie.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridViewCategorie.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridViewCategorie.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridViewCategorie.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewCategorie.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridViewCategorie.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridViewCategorie.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewCategorie.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.GroupPanel.Options.UseFont = True
        Me.GridViewCategorie.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewCategorie.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridViewCategorie.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridViewCategorie.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewCategorie.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gray
        Me.GridViewCategorie.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridViewCategorie.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridViewCategorie.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.OddRow.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridViewCategorie.Appearance.Preview.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.Preview.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridViewCategorie.Appearance.Row.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.Row.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridViewCategorie.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridViewCategorie.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewCategorie.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewCategorie.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewCategorie.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridViewCategorie.Appearance.VertLine.Options.UseBackColor = True
        Me.GridViewCategorie.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewCategorie.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn4})
        Me.GridViewCategorie.DetailHeight = 268
        Me.GridViewCategorie.GridControl = Me.GridControlCategorie
        Me.GridViewCategorie.Name = "GridViewCategorie"
        Me.GridViewCategorie.OptionsBehavior.Editable = False
        Me.GridViewCategorie.OptionsEditForm.PopupEditFormWidth = 686
        Me.GridViewCategorie.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewCategorie.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewCategorie.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewCategorie.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.GridViewCategorie.OptionsView.ShowAutoFilterRow = True
        Me.GridViewCategorie.OptionsView.ShowGroupPanel = False
        Me.GridViewCategorie.PaintStyleName = "MixedXP"
        Me.GridViewCategorie.ScrollStyle = DevExpress.XtraGrid.Views.Grid.ScrollStyleFlags.LiveVertScroll
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "A"
        Me.GridColumn1.FieldName = "ABILITATO"
        Me.GridColumn1.MaxWidth = 21
        Me.GridColumn1.MinWidth = 21
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 21
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "DESCRIZIONE"
        Me.GridColumn4.FieldName = "DESCRIZIONE"
        Me.GridColumn4.MaxWidth = 602
        Me.GridColumn4.MinWidth = 602
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 602
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(625, 401)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 355
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(580, 401)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 354
        Me.SimpleButton8.ToolTip = "Registra"
        '
        'frmEditUtenteNuovo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(675, 452)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.GridControlCategorie)
        Me.Controls.Add(Me.chkCAMBIOPASSWORD)
        Me.Controls.Add(Me.chkAMMINISTRATORE)
        Me.Controls.Add(Me.chkAttivo)
        Me.Controls.Add(Me.txtVerificaPassword)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtUSERNAME)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmEditUtenteNuovo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scheda Utente Applicazione"
        CType(Me.txtUSERNAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVerificaPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAttivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAMMINISTRATORE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCAMBIOPASSWORD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlCategorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCategorie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUSERNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVerificaPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAttivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAMMINISTRATORE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCAMBIOPASSWORD As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridControlCategorie As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCategorie As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestionePackages
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdPubblica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdChiudi = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNOME_FILE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVERSIONE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATA = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPubblica
        '
        Me.cmdPubblica.Location = New System.Drawing.Point(56, 276)
        Me.cmdPubblica.Name = "cmdPubblica"
        Me.cmdPubblica.Size = New System.Drawing.Size(104, 28)
        Me.cmdPubblica.TabIndex = 1
        Me.cmdPubblica.Text = "Pubblica file"
        '
        'cmdElimina
        '
        Me.cmdElimina.Location = New System.Drawing.Point(166, 276)
        Me.cmdElimina.Name = "cmdElimina"
        Me.cmdElimina.Size = New System.Drawing.Size(104, 28)
        Me.cmdElimina.TabIndex = 2
        Me.cmdElimina.Text = "Elimina"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Location = New System.Drawing.Point(386, 276)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(104, 28)
        Me.cmdChiudi.TabIndex = 3
        Me.cmdChiudi.Text = "Chiudi"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(478, 252)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNOME_FILE, Me.colVERSIONE, Me.colDATA})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colNOME_FILE
        '
        Me.colNOME_FILE.Caption = "FILE"
        Me.colNOME_FILE.FieldName = "NOME_FILE"
        Me.colNOME_FILE.Name = "colNOME_FILE"
        Me.colNOME_FILE.Visible = True
        Me.colNOME_FILE.VisibleIndex = 0
        Me.colNOME_FILE.Width = 300
        '
        'colVERSIONE
        '
        Me.colVERSIONE.Caption = "VERSIONE"
        Me.colVERSIONE.FieldName = "VERSIONE"
        Me.colVERSIONE.Name = "colVERSIONE"
        Me.colVERSIONE.Visible = True
        Me.colVERSIONE.VisibleIndex = 1
        Me.colVERSIONE.Width = 80
        '
        'colDATA
        '
        Me.colDATA.Caption = "DATA"
        Me.colDATA.FieldName = "DATA"
        Me.colDATA.Name = "colDATA"
        Me.colDATA.Visible = True
        Me.colDATA.VisibleIndex = 2
        Me.colDATA.Width = 98
        '
        'frmGestionePackages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(502, 314)
        Me.Controls.Add(Me.cmdPubblica)
        Me.Controls.Add(Me.cmdElimina)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmGestionePackages"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestione Packages"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmdPubblica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdChiudi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNOME_FILE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVERSIONE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATA As DevExpress.XtraGrid.Columns.GridColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPostazioni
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
        Me.GridPostazioni = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPostazioni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdChiudi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridPostazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPostazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridPostazioni
        '
        Me.GridPostazioni.Location = New System.Drawing.Point(12, 12)
        Me.GridPostazioni.MainView = Me.GridViewPostazioni
        Me.GridPostazioni.Name = "GridPostazioni"
        Me.GridPostazioni.Size = New System.Drawing.Size(498, 300)
        Me.GridPostazioni.TabIndex = 0
        Me.GridPostazioni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPostazioni})
        '
        'GridViewPostazioni
        '
        Me.GridViewPostazioni.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewPostazioni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridViewPostazioni.GridControl = Me.GridPostazioni
        Me.GridViewPostazioni.Name = "GridViewPostazioni"
        Me.GridViewPostazioni.OptionsBehavior.Editable = False
        Me.GridViewPostazioni.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewPostazioni.OptionsView.ShowAutoFilterRow = True
        Me.GridViewPostazioni.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "HWID"
        Me.GridColumn1.FieldName = "HWID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "RILASCIO"
        Me.GridColumn2.DisplayFormat.FormatString = "d"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn2.FieldName = "DATA_RILASCIO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 90
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "AGGIORNATA"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "DATA_AGGIORNAMENTO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 90
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "AG"
        Me.GridColumn4.FieldName = "AGGIORNAMENTO"
        Me.GridColumn4.MaxWidth = 30
        Me.GridColumn4.MinWidth = 30
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 30
        '
        'cmdElimina
        '
        Me.cmdElimina.Location = New System.Drawing.Point(12, 326)
        Me.cmdElimina.Name = "cmdElimina"
        Me.cmdElimina.Size = New System.Drawing.Size(90, 28)
        Me.cmdElimina.TabIndex = 1
        Me.cmdElimina.Text = "Elimina"
        Me.cmdElimina.ToolTip = "Elimina la postazione selezionata"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Location = New System.Drawing.Point(406, 326)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(104, 28)
        Me.cmdChiudi.TabIndex = 2
        Me.cmdChiudi.Text = "Chiudi"
        '
        'frmPostazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(522, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.cmdElimina)
        Me.Controls.Add(Me.GridPostazioni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPostazioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Postazioni"
        CType(Me.GridPostazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPostazioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridPostazioni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPostazioni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdChiudi As DevExpress.XtraEditors.SimpleButton
End Class

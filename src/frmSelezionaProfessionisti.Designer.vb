<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelezionaProfessionisti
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
        Me.GridProfessionisti = New DevExpress.XtraGrid.GridControl()
        Me.GridViewProfessionisti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdNuovo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdModifica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConferma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridProfessionisti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewProfessionisti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridProfessionisti
        '
        Me.GridProfessionisti.Location = New System.Drawing.Point(12, 12)
        Me.GridProfessionisti.MainView = Me.GridViewProfessionisti
        Me.GridProfessionisti.Name = "GridProfessionisti"
        Me.GridProfessionisti.Size = New System.Drawing.Size(488, 300)
        Me.GridProfessionisti.TabIndex = 0
        Me.GridProfessionisti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewProfessionisti})
        '
        'GridViewProfessionisti
        '
        Me.GridViewProfessionisti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewProfessionisti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridViewProfessionisti.GridControl = Me.GridProfessionisti
        Me.GridViewProfessionisti.Name = "GridViewProfessionisti"
        Me.GridViewProfessionisti.OptionsBehavior.Editable = False
        Me.GridViewProfessionisti.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewProfessionisti.OptionsView.ShowAutoFilterRow = True
        Me.GridViewProfessionisti.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "NOMINATIVO"
        Me.GridColumn1.FieldName = "NOMINATIVO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "ID CODE"
        Me.GridColumn2.FieldName = "IDCODE"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 150
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "A"
        Me.GridColumn3.FieldName = "ATTIVO"
        Me.GridColumn3.MaxWidth = 30
        Me.GridColumn3.MinWidth = 30
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 30
        '
        'cmdNuovo
        '
        Me.cmdNuovo.Location = New System.Drawing.Point(12, 326)
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Size = New System.Drawing.Size(90, 28)
        Me.cmdNuovo.TabIndex = 1
        Me.cmdNuovo.Text = "Nuovo"
        Me.cmdNuovo.ToolTip = "Nuovo professionista"
        '
        'cmdModifica
        '
        Me.cmdModifica.Location = New System.Drawing.Point(108, 326)
        Me.cmdModifica.Name = "cmdModifica"
        Me.cmdModifica.Size = New System.Drawing.Size(90, 28)
        Me.cmdModifica.TabIndex = 2
        Me.cmdModifica.Text = "Modifica"
        Me.cmdModifica.ToolTip = "Modifica il professionista selezionato"
        '
        'cmdConferma
        '
        Me.cmdConferma.Location = New System.Drawing.Point(286, 326)
        Me.cmdConferma.Name = "cmdConferma"
        Me.cmdConferma.Size = New System.Drawing.Size(104, 28)
        Me.cmdConferma.TabIndex = 3
        Me.cmdConferma.Text = "Conferma"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(396, 326)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(104, 28)
        Me.cmdAnnulla.TabIndex = 4
        Me.cmdAnnulla.Text = "Annulla"
        '
        'frmSelezionaProfessionisti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(512, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdConferma)
        Me.Controls.Add(Me.cmdModifica)
        Me.Controls.Add(Me.cmdNuovo)
        Me.Controls.Add(Me.GridProfessionisti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSelezionaProfessionisti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona Professionista"
        CType(Me.GridProfessionisti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewProfessionisti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridProfessionisti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewProfessionisti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdNuovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdModifica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConferma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
End Class

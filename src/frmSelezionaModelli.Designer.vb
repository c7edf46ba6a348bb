<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelezionaModelli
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
        Me.GridModelli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewModelli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdNuovo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdModifica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConferma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridModelli
        '
        Me.GridModelli.Location = New System.Drawing.Point(12, 12)
        Me.GridModelli.MainView = Me.GridViewModelli
        Me.GridModelli.Name = "GridModelli"
        Me.GridModelli.Size = New System.Drawing.Size(736, 300)
        Me.GridModelli.TabIndex = 0
        Me.GridModelli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewModelli})
        '
        'GridViewModelli
        '
        Me.GridViewModelli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewModelli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridViewModelli.GridControl = Me.GridModelli
        Me.GridViewModelli.Name = "GridViewModelli"
        Me.GridViewModelli.OptionsBehavior.Editable = False
        Me.GridViewModelli.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewModelli.OptionsView.ShowAutoFilterRow = True
        Me.GridViewModelli.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ID"
        Me.GridColumn1.FieldName = "ID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 130
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "DESCRIZIONE"
        Me.GridColumn2.FieldName = "DESCRIZIONE"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 250
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "VERSIONE"
        Me.GridColumn3.FieldName = "VERSIONE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 70
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "TIPOLOGIA"
        Me.GridColumn4.FieldName = "TIPOLOGIA"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 70
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "NOME FILE"
        Me.GridColumn5.FieldName = "NOME_FILE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 150
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "DATA"
        Me.GridColumn6.DisplayFormat.FormatString = "d"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn6.FieldName = "DATA"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 80
        '
        'cmdNuovo
        '
        Me.cmdNuovo.Location = New System.Drawing.Point(12, 326)
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Size = New System.Drawing.Size(90, 28)
        Me.cmdNuovo.TabIndex = 1
        Me.cmdNuovo.Text = "Nuovo"
        Me.cmdNuovo.ToolTip = "Nuovo modello"
        '
        'cmdModifica
        '
        Me.cmdModifica.Location = New System.Drawing.Point(108, 326)
        Me.cmdModifica.Name = "cmdModifica"
        Me.cmdModifica.Size = New System.Drawing.Size(90, 28)
        Me.cmdModifica.TabIndex = 2
        Me.cmdModifica.Text = "Modifica"
        Me.cmdModifica.ToolTip = "Modifica il modello selezionato"
        '
        'cmdConferma
        '
        Me.cmdConferma.Location = New System.Drawing.Point(534, 326)
        Me.cmdConferma.Name = "cmdConferma"
        Me.cmdConferma.Size = New System.Drawing.Size(104, 28)
        Me.cmdConferma.TabIndex = 3
        Me.cmdConferma.Text = "Conferma"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(644, 326)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(104, 28)
        Me.cmdAnnulla.TabIndex = 4
        Me.cmdAnnulla.Text = "Annulla"
        '
        'frmSelezionaModelli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(760, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdConferma)
        Me.Controls.Add(Me.cmdModifica)
        Me.Controls.Add(Me.cmdNuovo)
        Me.Controls.Add(Me.GridModelli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSelezionaModelli"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona Modello"
        CType(Me.GridModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewModelli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridModelli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewModelli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdNuovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdModifica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConferma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
End Class

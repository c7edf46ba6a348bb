<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelezionaUtenti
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
        Me.GridUtenti = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUtenti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdNuovo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdModifica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPassword = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConferma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridUtenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUtenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridUtenti
        '
        Me.GridUtenti.Location = New System.Drawing.Point(12, 12)
        Me.GridUtenti.MainView = Me.GridViewUtenti
        Me.GridUtenti.Name = "GridUtenti"
        Me.GridUtenti.Size = New System.Drawing.Size(446, 300)
        Me.GridUtenti.TabIndex = 0
        Me.GridUtenti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUtenti})
        '
        'GridViewUtenti
        '
        Me.GridViewUtenti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewUtenti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridViewUtenti.GridControl = Me.GridUtenti
        Me.GridViewUtenti.Name = "GridViewUtenti"
        Me.GridViewUtenti.OptionsBehavior.Editable = False
        Me.GridViewUtenti.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewUtenti.OptionsView.ShowAutoFilterRow = True
        Me.GridViewUtenti.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "NOME UTENTE"
        Me.GridColumn1.FieldName = "USERNAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "AM"
        Me.GridColumn2.FieldName = "AMMINISTRATORE"
        Me.GridColumn2.MaxWidth = 40
        Me.GridColumn2.MinWidth = 40
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 40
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
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "CP"
        Me.GridColumn4.FieldName = "CAMBIOPASSWORD"
        Me.GridColumn4.MaxWidth = 40
        Me.GridColumn4.MinWidth = 40
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 40
        '
        'cmdNuovo
        '
        Me.cmdNuovo.Location = New System.Drawing.Point(12, 326)
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Size = New System.Drawing.Size(90, 28)
        Me.cmdNuovo.TabIndex = 1
        Me.cmdNuovo.Text = "Nuovo"
        Me.cmdNuovo.ToolTip = "Nuovo utente"
        '
        'cmdModifica
        '
        Me.cmdModifica.Location = New System.Drawing.Point(108, 326)
        Me.cmdModifica.Name = "cmdModifica"
        Me.cmdModifica.Size = New System.Drawing.Size(90, 28)
        Me.cmdModifica.TabIndex = 2
        Me.cmdModifica.Text = "Modifica"
        Me.cmdModifica.ToolTip = "Modifica l'utente selezionato"
        '
        'cmdPassword
        '
        Me.cmdPassword.Location = New System.Drawing.Point(204, 326)
        Me.cmdPassword.Name = "cmdPassword"
        Me.cmdPassword.Size = New System.Drawing.Size(110, 28)
        Me.cmdPassword.TabIndex = 3
        Me.cmdPassword.Text = "Cambia password"
        Me.cmdPassword.ToolTip = "Cambia la password dell'utente selezionato"
        '
        'cmdConferma
        '
        Me.cmdConferma.Location = New System.Drawing.Point(12, 360)
        Me.cmdConferma.Name = "cmdConferma"
        Me.cmdConferma.Size = New System.Drawing.Size(104, 28)
        Me.cmdConferma.TabIndex = 4
        Me.cmdConferma.Text = "Conferma"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(122, 360)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(104, 28)
        Me.cmdAnnulla.TabIndex = 5
        Me.cmdAnnulla.Text = "Annulla"
        '
        'frmSelezionaUtenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(470, 416)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdConferma)
        Me.Controls.Add(Me.cmdPassword)
        Me.Controls.Add(Me.cmdModifica)
        Me.Controls.Add(Me.cmdNuovo)
        Me.Controls.Add(Me.GridUtenti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSelezionaUtenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Utenti Applicazione"
        CType(Me.GridUtenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUtenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridUtenti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewUtenti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdNuovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdModifica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPassword As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConferma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
End Class

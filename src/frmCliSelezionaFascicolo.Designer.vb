<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCliSelezionaFascicolo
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
        Me.GridFascicoli = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFascicoli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.cmdNuovo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDuplica = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdElimina = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAvvisi = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAllegati = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConferma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridFascicoli
        '
        Me.GridFascicoli.Location = New System.Drawing.Point(12, 12)
        Me.GridFascicoli.MainView = Me.GridViewFascicoli
        Me.GridFascicoli.Name = "GridFascicoli"
        Me.GridFascicoli.Size = New System.Drawing.Size(736, 300)
        Me.GridFascicoli.TabIndex = 0
        Me.GridFascicoli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFascicoli})
        '
        'GridViewFascicoli
        '
        Me.GridViewFascicoli.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewFascicoli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridViewFascicoli.GridControl = Me.GridFascicoli
        Me.GridViewFascicoli.Name = "GridViewFascicoli"
        Me.GridViewFascicoli.OptionsBehavior.Editable = False
        Me.GridViewFascicoli.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewFascicoli.OptionsView.ShowAutoFilterRow = True
        Me.GridViewFascicoli.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "DESCRIZIONE"
        Me.GridColumn1.FieldName = "DESCRIZIONE"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 300
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "ANNO"
        Me.GridColumn2.FieldName = "ANNO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 60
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
        Me.GridColumn4.Caption = "REVISIONE"
        Me.GridColumn4.FieldName = "REVISIONE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 70
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "ULTIMA REVISIONE"
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "DATA_AGGIORNAMENTO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 110
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "A"
        Me.GridColumn6.FieldName = "ATTIVA"
        Me.GridColumn6.MaxWidth = 30
        Me.GridColumn6.MinWidth = 30
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 30
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "B"
        Me.GridColumn7.FieldName = "BLOCCATO"
        Me.GridColumn7.MaxWidth = 30
        Me.GridColumn7.MinWidth = 30
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 30
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "V"
        Me.GridColumn8.FieldName = "VALIDATO"
        Me.GridColumn8.MaxWidth = 30
        Me.GridColumn8.MinWidth = 30
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 30
        '
        'cmdNuovo
        '
        Me.cmdNuovo.Location = New System.Drawing.Point(12, 326)
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Size = New System.Drawing.Size(90, 28)
        Me.cmdNuovo.TabIndex = 1
        Me.cmdNuovo.Text = "Nuovo"
        Me.cmdNuovo.ToolTip = "Nuovo fascicolo"
        '
        'cmdDuplica
        '
        Me.cmdDuplica.Location = New System.Drawing.Point(108, 326)
        Me.cmdDuplica.Name = "cmdDuplica"
        Me.cmdDuplica.Size = New System.Drawing.Size(90, 28)
        Me.cmdDuplica.TabIndex = 2
        Me.cmdDuplica.Text = "Duplica"
        Me.cmdDuplica.ToolTip = "Duplica il fascicolo selezionato"
        '
        'cmdElimina
        '
        Me.cmdElimina.Location = New System.Drawing.Point(204, 326)
        Me.cmdElimina.Name = "cmdElimina"
        Me.cmdElimina.Size = New System.Drawing.Size(90, 28)
        Me.cmdElimina.TabIndex = 3
        Me.cmdElimina.Text = "Elimina"
        Me.cmdElimina.ToolTip = "Elimina il fascicolo selezionato"
        '
        'cmdAvvisi
        '
        Me.cmdAvvisi.Location = New System.Drawing.Point(300, 326)
        Me.cmdAvvisi.Name = "cmdAvvisi"
        Me.cmdAvvisi.Size = New System.Drawing.Size(90, 28)
        Me.cmdAvvisi.TabIndex = 4
        Me.cmdAvvisi.Text = "Avvisi"
        Me.cmdAvvisi.ToolTip = "Avvisi del fascicolo selezionato"
        '
        'cmdAllegati
        '
        Me.cmdAllegati.Location = New System.Drawing.Point(396, 326)
        Me.cmdAllegati.Name = "cmdAllegati"
        Me.cmdAllegati.Size = New System.Drawing.Size(110, 28)
        Me.cmdAllegati.TabIndex = 5
        Me.cmdAllegati.Text = "Scarica allegati"
        Me.cmdAllegati.ToolTip = "Scarica gli allegati del fascicolo selezionato in un file zip"
        '
        'cmdConferma
        '
        Me.cmdConferma.Location = New System.Drawing.Point(534, 326)
        Me.cmdConferma.Name = "cmdConferma"
        Me.cmdConferma.Size = New System.Drawing.Size(104, 28)
        Me.cmdConferma.TabIndex = 6
        Me.cmdConferma.Text = "Conferma"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(644, 326)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(104, 28)
        Me.cmdAnnulla.TabIndex = 7
        Me.cmdAnnulla.Text = "Annulla"
        '
        'frmCliSelezionaFascicolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(760, 382)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdConferma)
        Me.Controls.Add(Me.cmdAllegati)
        Me.Controls.Add(Me.cmdAvvisi)
        Me.Controls.Add(Me.cmdElimina)
        Me.Controls.Add(Me.cmdDuplica)
        Me.Controls.Add(Me.cmdNuovo)
        Me.Controls.Add(Me.GridFascicoli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmCliSelezionaFascicolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seleziona il Fascicolo Aziendale"
        CType(Me.GridFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFascicoli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridFascicoli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFascicoli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdNuovo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDuplica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAvvisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAllegati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConferma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
End Class

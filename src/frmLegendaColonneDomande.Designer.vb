<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLegendaColonneDomande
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
        Me.txtLegenda = New DevExpress.XtraEditors.MemoEdit()
        Me.cmdChiudi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtLegenda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLegenda
        '
        Me.txtLegenda.Location = New System.Drawing.Point(12, 12)
        Me.txtLegenda.Name = "txtLegenda"
        Me.txtLegenda.Properties.ReadOnly = True
        Me.txtLegenda.Size = New System.Drawing.Size(596, 260)
        Me.txtLegenda.TabIndex = 1
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Location = New System.Drawing.Point(504, 282)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(104, 28)
        Me.cmdChiudi.TabIndex = 0
        Me.cmdChiudi.Text = "Chiudi"
        '
        'frmLegendaColonneDomande
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(620, 336)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.txtLegenda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmLegendaColonneDomande"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Significato delle colonne"
        CType(Me.txtLegenda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtLegenda As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdChiudi As DevExpress.XtraEditors.SimpleButton
End Class

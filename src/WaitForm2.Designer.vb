<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaitForm2
    Inherits DevExpress.XtraWaitForm.WaitForm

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
        Me.lblTitolo = New DevExpress.XtraEditors.LabelControl()
        Me.lblDescrizione = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'lblTitolo
        '
        Me.lblTitolo.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitolo.Appearance.Options.UseFont = True
        Me.lblTitolo.Location = New System.Drawing.Point(20, 18)
        Me.lblTitolo.Name = "lblTitolo"
        Me.lblTitolo.Size = New System.Drawing.Size(220, 22)
        Me.lblTitolo.TabIndex = 0
        Me.lblTitolo.Text = "Attendere prego..."
        '
        'lblDescrizione
        '
        Me.lblDescrizione.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescrizione.Appearance.Options.UseFont = True
        Me.lblDescrizione.Location = New System.Drawing.Point(20, 48)
        Me.lblDescrizione.Name = "lblDescrizione"
        Me.lblDescrizione.Size = New System.Drawing.Size(220, 20)
        Me.lblDescrizione.TabIndex = 1
        Me.lblDescrizione.Text = "Caricamento..."
        '
        'WaitForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 86)
        Me.Controls.Add(Me.lblDescrizione)
        Me.Controls.Add(Me.lblTitolo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "WaitForm2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WaitForm2"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitolo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDescrizione As DevExpress.XtraEditors.LabelControl
End Class

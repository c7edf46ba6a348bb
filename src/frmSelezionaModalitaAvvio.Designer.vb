<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelezionaModalitaAvvio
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdRegistra = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdChiudi = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDemo = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(24, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(372, 40)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Licenza non presente o non valida." & vbCrLf & "Selezionare la modalità di avvio del programma."
        '
        'cmdRegistra
        '
        Me.cmdRegistra.Location = New System.Drawing.Point(24, 80)
        Me.cmdRegistra.Name = "cmdRegistra"
        Me.cmdRegistra.Size = New System.Drawing.Size(116, 36)
        Me.cmdRegistra.TabIndex = 1
        Me.cmdRegistra.Text = "Registra"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.Location = New System.Drawing.Point(152, 80)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.Size = New System.Drawing.Size(116, 36)
        Me.cmdChiudi.TabIndex = 2
        Me.cmdChiudi.Text = "Chiudi"
        '
        'cmdDemo
        '
        Me.cmdDemo.Location = New System.Drawing.Point(280, 80)
        Me.cmdDemo.Name = "cmdDemo"
        Me.cmdDemo.Size = New System.Drawing.Size(116, 36)
        Me.cmdDemo.TabIndex = 3
        Me.cmdDemo.Text = "Demo"
        '
        'frmSelezionaModalitaAvvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 136)
        Me.Controls.Add(Me.cmdDemo)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.cmdRegistra)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelezionaModalitaAvvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modalità di avvio"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdRegistra As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdChiudi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDemo As DevExpress.XtraEditors.SimpleButton
End Class

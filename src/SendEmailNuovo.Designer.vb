<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendEmailNuovo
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
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMittente = New DevExpress.XtraEditors.TextEdit()
        Me.EmailTo = New DevExpress.XtraEditors.TextEdit()
        Me.Oggetto = New DevExpress.XtraEditors.TextEdit()
        Me.TextBoxBody = New DevExpress.XtraEditors.MemoEdit()
        Me.cmdInvia = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdAnnulla = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtMittente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oggetto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Mittente"
        '
        'txtMittente
        '
        Me.txtMittente.Location = New System.Drawing.Point(92, 12)
        Me.txtMittente.Name = "txtMittente"
        Me.txtMittente.Properties.ReadOnly = True
        Me.txtMittente.Size = New System.Drawing.Size(380, 20)
        Me.txtMittente.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 41)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Destinatario"
        '
        'EmailTo
        '
        Me.EmailTo.Location = New System.Drawing.Point(92, 38)
        Me.EmailTo.Name = "EmailTo"
        Me.EmailTo.Size = New System.Drawing.Size(380, 20)
        Me.EmailTo.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 67)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Oggetto"
        '
        'Oggetto
        '
        Me.Oggetto.Location = New System.Drawing.Point(92, 64)
        Me.Oggetto.Name = "Oggetto"
        Me.Oggetto.Size = New System.Drawing.Size(380, 20)
        Me.Oggetto.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 93)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Messaggio"
        '
        'TextBoxBody
        '
        Me.TextBoxBody.Location = New System.Drawing.Point(92, 90)
        Me.TextBoxBody.Name = "TextBoxBody"
        Me.TextBoxBody.Size = New System.Drawing.Size(380, 150)
        Me.TextBoxBody.TabIndex = 7
        '
        'cmdInvia
        '
        Me.cmdInvia.Enabled = False
        Me.cmdInvia.Location = New System.Drawing.Point(258, 252)
        Me.cmdInvia.Name = "cmdInvia"
        Me.cmdInvia.Size = New System.Drawing.Size(104, 28)
        Me.cmdInvia.TabIndex = 8
        Me.cmdInvia.Text = "Invia"
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Location = New System.Drawing.Point(368, 252)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(104, 28)
        Me.cmdAnnulla.TabIndex = 9
        Me.cmdAnnulla.Text = "Annulla"
        '
        'SendEmailNuovo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(484, 292)
        Me.Controls.Add(Me.cmdAnnulla)
        Me.Controls.Add(Me.cmdInvia)
        Me.Controls.Add(Me.TextBoxBody)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Oggetto)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.EmailTo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtMittente)
        Me.Controls.Add(Me.LabelControl4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SendEmailNuovo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Invio Email"
        CType(Me.txtMittente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oggetto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMittente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Oggetto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBoxBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdInvia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAnnulla As DevExpress.XtraEditors.SimpleButton
End Class

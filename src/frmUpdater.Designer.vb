<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUpdater
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.dtData = New DevExpress.XtraEditors.DateEdit()
        Me.txtDescrizione = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.verA = New DevExpress.XtraEditors.CalcEdit()
        Me.verB = New DevExpress.XtraEditors.CalcEdit()
        Me.verC = New DevExpress.XtraEditors.CalcEdit()
        Me.verD = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.dtData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtData
        '
        Me.dtData.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtData.EnterMoveNextControl = True
        Me.dtData.Location = New System.Drawing.Point(119, 33)
        Me.dtData.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtData.Name = "dtData"
        Me.dtData.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtData.Properties.Appearance.Options.UseFont = True
        Me.dtData.Properties.Appearance.Options.UseTextOptions = True
        Me.dtData.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtData.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtData.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtData.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtData.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtData.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtData.Size = New System.Drawing.Size(102, 22)
        Me.dtData.TabIndex = 1
        '
        'txtDescrizione
        '
        Me.txtDescrizione.EditValue = "TALSATIX"
        Me.txtDescrizione.EnterMoveNextControl = True
        Me.txtDescrizione.Location = New System.Drawing.Point(119, 59)
        Me.txtDescrizione.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDescrizione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescrizione.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizione.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtDescrizione.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescrizione.Properties.HideSelection = False
        Me.txtDescrizione.Properties.MaxLength = 50
        Me.txtDescrizione.Size = New System.Drawing.Size(464, 20)
        Me.txtDescrizione.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(23, 61)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl6.TabIndex = 198
        Me.LabelControl6.Text = "Descrizione"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(23, 85)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl1.TabIndex = 200
        Me.LabelControl1.Text = "Versione"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(496, 197)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(89, 27)
        Me.SimpleButton4.TabIndex = 5
        Me.SimpleButton4.Text = "Annulla"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(402, 197)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(89, 27)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Conferma"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Location = New System.Drawing.Point(23, 197)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(125, 27)
        Me.SimpleButton7.TabIndex = 206
        Me.SimpleButton7.Text = "UPLOAD FILE"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtID
        '
        Me.txtID.EditValue = "EXE"
        Me.txtID.Enabled = False
        Me.txtID.EnterMoveNextControl = True
        Me.txtID.Location = New System.Drawing.Point(119, 9)
        Me.txtID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtID.Properties.Appearance.Options.UseBackColor = True
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtID.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtID.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtID.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtID.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtID.Properties.HideSelection = False
        Me.txtID.Properties.MaxLength = 7
        Me.txtID.Size = New System.Drawing.Size(137, 20)
        Me.txtID.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(23, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(11, 15)
        Me.LabelControl3.TabIndex = 207
        Me.LabelControl3.Text = "ID"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Location = New System.Drawing.Point(153, 197)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(89, 27)
        Me.SimpleButton6.TabIndex = 215
        Me.SimpleButton6.Text = "Elimina"
        '
        'verA
        '
        Me.verA.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.verA.EnterMoveNextControl = True
        Me.verA.Location = New System.Drawing.Point(119, 83)
        Me.verA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.verA.Name = "verA"
        Me.verA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verA.Properties.Appearance.Options.UseFont = True
        Me.verA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.verA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.verA.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.verA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.verA.Properties.AppearanceFocused.Options.UseFont = True
        Me.verA.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.verA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.verA.Properties.DisplayFormat.FormatString = "n0"
        Me.verA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verA.Properties.EditFormat.FormatString = "n0"
        Me.verA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verA.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.verA.Properties.MaskSettings.Set("mask", "n0")
        Me.verA.Properties.NullText = "0"
        Me.verA.Properties.Precision = 0
        Me.verA.Size = New System.Drawing.Size(50, 22)
        Me.verA.TabIndex = 216
        '
        'verB
        '
        Me.verB.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.verB.EnterMoveNextControl = True
        Me.verB.Location = New System.Drawing.Point(174, 83)
        Me.verB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.verB.Name = "verB"
        Me.verB.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verB.Properties.Appearance.Options.UseFont = True
        Me.verB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.verB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.verB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.verB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.verB.Properties.AppearanceFocused.Options.UseFont = True
        Me.verB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.verB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.verB.Properties.DisplayFormat.FormatString = "n0"
        Me.verB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verB.Properties.EditFormat.FormatString = "n0"
        Me.verB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verB.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.verB.Properties.MaskSettings.Set("mask", "n0")
        Me.verB.Properties.NullText = "0"
        Me.verB.Properties.Precision = 0
        Me.verB.Size = New System.Drawing.Size(50, 22)
        Me.verB.TabIndex = 217
        '
        'verC
        '
        Me.verC.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.verC.EnterMoveNextControl = True
        Me.verC.Location = New System.Drawing.Point(229, 83)
        Me.verC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.verC.Name = "verC"
        Me.verC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verC.Properties.Appearance.Options.UseFont = True
        Me.verC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.verC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.verC.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.verC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.verC.Properties.AppearanceFocused.Options.UseFont = True
        Me.verC.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.verC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.verC.Properties.DisplayFormat.FormatString = "n0"
        Me.verC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verC.Properties.EditFormat.FormatString = "n0"
        Me.verC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verC.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.verC.Properties.MaskSettings.Set("mask", "n0")
        Me.verC.Properties.NullText = "0"
        Me.verC.Properties.Precision = 0
        Me.verC.Size = New System.Drawing.Size(50, 22)
        Me.verC.TabIndex = 218
        '
        'verD
        '
        Me.verD.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.verD.EnterMoveNextControl = True
        Me.verD.Location = New System.Drawing.Point(284, 87)
        Me.verD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.verD.Name = "verD"
        Me.verD.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verD.Properties.Appearance.Options.UseFont = True
        Me.verD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.verD.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.verD.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.verD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.verD.Properties.AppearanceFocused.Options.UseFont = True
        Me.verD.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.verD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.verD.Properties.DisplayFormat.FormatString = "n0"
        Me.verD.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verD.Properties.EditFormat.FormatString = "n0"
        Me.verD.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.verD.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.verD.Properties.MaskSettings.Set("mask", "n0")
        Me.verD.Properties.NullText = "0"
        Me.verD.Properties.Precision = 0
        Me.verD.Size = New System.Drawing.Size(50, 22)
        Me.verD.TabIndex = 219
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(23, 35)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(24, 15)
        Me.LabelControl4.TabIndex = 220
        Me.LabelControl4.Text = "Data"
        '
        'frmUpdater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(596, 234)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.verD)
        Me.Controls.Add(Me.verC)
        Me.Controls.Add(Me.verB)
        Me.Controls.Add(Me.verA)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtDescrizione)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.dtData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmUpdater"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modello File"
        CType(Me.dtData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dtData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents verA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents verB As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents verC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents verD As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNuovoGruppo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNuovoGruppo))
        Me.chkFrequenza = New DevExpress.XtraEditors.CheckEdit()
        Me.chkScadenza = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNote = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAllegatoSingolo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAllegati = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicP = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicF = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLicB = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDescrizione = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.chkFrequenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAllegatoSingolo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAllegati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkFrequenza
        '
        Me.chkFrequenza.Location = New System.Drawing.Point(165, 242)
        Me.chkFrequenza.Name = "chkFrequenza"
        Me.chkFrequenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFrequenza.Properties.Appearance.Options.UseFont = True
        Me.chkFrequenza.Properties.Caption = "Gestisci frequenza di aggiornamento documenti"
        Me.chkFrequenza.Size = New System.Drawing.Size(349, 21)
        Me.chkFrequenza.TabIndex = 7
        '
        'chkScadenza
        '
        Me.chkScadenza.Location = New System.Drawing.Point(165, 215)
        Me.chkScadenza.Name = "chkScadenza"
        Me.chkScadenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScadenza.Properties.Appearance.Options.UseFont = True
        Me.chkScadenza.Properties.Caption = "Gestisci scadenza allegati"
        Me.chkScadenza.Size = New System.Drawing.Size(203, 21)
        Me.chkScadenza.TabIndex = 6
        '
        'chkNote
        '
        Me.chkNote.Location = New System.Drawing.Point(165, 188)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNote.Properties.Appearance.Options.UseFont = True
        Me.chkNote.Properties.Caption = "Permetti annotazioni"
        Me.chkNote.Size = New System.Drawing.Size(168, 21)
        Me.chkNote.TabIndex = 5
        '
        'chkAllegatoSingolo
        '
        Me.chkAllegatoSingolo.Location = New System.Drawing.Point(308, 161)
        Me.chkAllegatoSingolo.Name = "chkAllegatoSingolo"
        Me.chkAllegatoSingolo.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllegatoSingolo.Properties.Appearance.Options.UseFont = True
        Me.chkAllegatoSingolo.Properties.Caption = "Allegato singolo"
        Me.chkAllegatoSingolo.Size = New System.Drawing.Size(131, 21)
        Me.chkAllegatoSingolo.TabIndex = 265
        '
        'chkAllegati
        '
        Me.chkAllegati.Location = New System.Drawing.Point(165, 161)
        Me.chkAllegati.Name = "chkAllegati"
        Me.chkAllegati.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllegati.Properties.Appearance.Options.UseFont = True
        Me.chkAllegati.Properties.Caption = "Inserisci Allegati"
        Me.chkAllegati.Size = New System.Drawing.Size(131, 21)
        Me.chkAllegati.TabIndex = 4
        '
        'chkLicP
        '
        Me.chkLicP.EditValue = True
        Me.chkLicP.Location = New System.Drawing.Point(421, 117)
        Me.chkLicP.Name = "chkLicP"
        Me.chkLicP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicP.Properties.Appearance.Options.UseFont = True
        Me.chkLicP.Properties.Caption = "Licenza Plus"
        Me.chkLicP.Size = New System.Drawing.Size(122, 21)
        Me.chkLicP.TabIndex = 3
        '
        'chkLicF
        '
        Me.chkLicF.EditValue = True
        Me.chkLicF.Location = New System.Drawing.Point(293, 117)
        Me.chkLicF.Name = "chkLicF"
        Me.chkLicF.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicF.Properties.Appearance.Options.UseFont = True
        Me.chkLicF.Properties.Caption = "Licenza Full"
        Me.chkLicF.Size = New System.Drawing.Size(122, 21)
        Me.chkLicF.TabIndex = 2
        '
        'chkLicB
        '
        Me.chkLicB.EditValue = True
        Me.chkLicB.Location = New System.Drawing.Point(165, 117)
        Me.chkLicB.Name = "chkLicB"
        Me.chkLicB.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLicB.Properties.Appearance.Options.UseFont = True
        Me.chkLicB.Properties.Caption = "Licenza Base"
        Me.chkLicB.Size = New System.Drawing.Size(122, 21)
        Me.chkLicB.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(22, 25)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(103, 15)
        Me.LabelControl6.TabIndex = 259
        Me.LabelControl6.Text = "Descrizione Gruppo"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(768, 280)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 8
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(813, 280)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 9
        '
        'txtDescrizione
        '
        Me.txtDescrizione.Location = New System.Drawing.Point(165, 23)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizione.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizione.Size = New System.Drawing.Size(687, 88)
        Me.txtDescrizione.TabIndex = 0
        '
        'frmNuovoGruppo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(866, 336)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtDescrizione)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.chkFrequenza)
        Me.Controls.Add(Me.chkScadenza)
        Me.Controls.Add(Me.chkNote)
        Me.Controls.Add(Me.chkAllegatoSingolo)
        Me.Controls.Add(Me.chkAllegati)
        Me.Controls.Add(Me.chkLicP)
        Me.Controls.Add(Me.chkLicF)
        Me.Controls.Add(Me.chkLicB)
        Me.Controls.Add(Me.LabelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmNuovoGruppo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nuovo Gruppo"
        CType(Me.chkFrequenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAllegatoSingolo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAllegati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLicB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkFrequenza As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkScadenza As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNote As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAllegatoSingolo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAllegati As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicF As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLicB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.MemoEdit
End Class

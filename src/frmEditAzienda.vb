' Designer-side part of a DevExpress form for editing a company record: it keeps the current
' record's id and type in private fields, builds its controls through InitializeComponent, and
' releases the designer container on disposal. The declared editors cover the INPS and INAIL
' positions, the LR_ and CS_ person fields, a type picker and a cloud attachments check box.
Imports System.Data.SqlClient
Imports DevExpress.Office.History
Imports DevExpress.Utils.Taskbar.Internal
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEditAzienda
    Inherits DevExpress.XtraEditors.XtraForm

    ' dichiarazione delle variabili ed inizializzazioni 
    Private cIdAzienda As Long                      ' Id dell'azienda corrente   
    ''' <summary>
    ''' Stays 0 until other code of the class assigns a type.
    ''' </summary>
    Private cTipologiaAzienda As Short = 0          ' Tipologia dell'azienda corrente

    ''' <summary>
    ''' InitializeComponent must run first, so the WithEvents controls exist before any handler
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on explicit disposal, and is skipped when the designer
        ' created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, releasing the form's own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtPOSIZIONE_INAIL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPOSIZIONE_INPS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLR_NOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLR_COGNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLR_CELLULARE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLR_LUOGO_NASCITA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLR_CFISC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCS_CELLULARE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCS_LUOGO_NASCITA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCS_CFISC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCS_NOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCS_COGNOME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonTipologia As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents chkAllegatiCloud As DevExpress.XtraEditors.CheckEdit
End Class

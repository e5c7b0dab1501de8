' Declares the DevExpress text boxes, labels and combo boxes of the ChangePSRConfiguration class,
' which derives from _Base, along with fields for file output and message text. The controls are
' Friend WithEvents, so any part of this partial class can bind event handlers to them with
' Handles clauses.
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ChangePSRConfiguration
    Inherits _Base

    'Required by the Component Designer 

    Friend WithEvents txt97 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Because each control is declared WithEvents, assigning a new control to the field moves its
    ''' Handles-bound handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents txt96 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt94 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt95 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt92 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt93 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt91 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl96 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl101 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl95 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl99 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl98 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl97 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl103 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' These combo boxes are Friend, like the text boxes, so other code in the same assembly can
    ''' read or set their values directly.
    ''' </summary>
    Friend WithEvents cboPage5_12 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage5_11 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl100 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage5_14 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage2_13 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl104 As DevExpress.XtraEditors.LabelControl

#Region " Global Variable Declarations "
    ''' <summary>
    ''' Shared means one stream and one writer serve every instance of the class, so simultaneous
    ''' instances would write through the same objects; both stay Nothing until assigned.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Dim at class level makes these fields Private to each instance, unlike the shared stream
    ''' pair; both start as Nothing.
    ''' </summary>
    Dim strErrMsg As String
    Dim strEnableKey As String
#End Region
End Class

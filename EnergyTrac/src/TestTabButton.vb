Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TestTabButton
    Inherits _Base

    'Required by the Windows Form Designer

    Friend WithEvents txtPage6_08 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Each field here is declared WithEvents, so Visual Basic backs it with a property: assigning
    ''' a new control detaches any Handles-clause event handlers from the old control and attaches
    ''' them to the new one, while assigning Nothing leaves those handlers unhooked.
    ''' </summary>
    Friend WithEvents txtPage6_02 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage6_07 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage6_06 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Page 6 mixes editor types: entry 01 is a ComboBoxEdit, while 02, 06, 07 and 08 are TextEdit
    ''' fields, so each page 6 value has to be read through the editor type that matches its number.
    ''' </summary>
    Friend WithEvents cboPage6_01 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' The LabelControl numbers run on from page to page instead of restarting: 59 to 68 here, 69
    ''' to 79 for page 7 and 80 to 89 for page 8. A label's number therefore does not tell you its
    ''' page position or which input it sits beside.
    ''' </summary>
    Friend WithEvents LabelControl59 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl67 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Page 7 runs 01 to 11: cbo 06 to 11, txt 01 to 05.
    ''' </summary>
    Friend WithEvents cboPage7_11 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' Page 7 declares its fields out of numeric order: 11 down to 08, then 05 down to 03, then 07,
    ''' 06, 02 and 01 after the labels. In Windows Forms, declaration order does not set tab or
    ''' visual order; those come from each control's TabIndex and position properties.
    ''' </summary>
    Friend WithEvents cboPage7_10 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage7_09 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage7_08 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPage7_05 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage7_04 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage7_03 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Page 7 has eleven labels, 69 to 79, the same count as its numbered inputs.
    ''' </summary>
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl71 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl72 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl73 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl74 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage7_07 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboPage7_06 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPage7_02 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage7_01 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Page 8 runs 01 to 10: cbo 01 and 07, txt for the rest.
    ''' </summary>
    Friend WithEvents txtPage8_04 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Page 8's text edits are declared in scattered order around cboPage8_07, and cboPage8_01
    ''' comes last, after the labels. Find a page 8 control by its number, not by its position in
    ''' this list.
    ''' </summary>
    Friend WithEvents txtPage8_03 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage8_02 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage8_10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage8_05 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboPage8_07 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPage8_09 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage8_08 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPage8_06 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Friend access makes every control in this class reachable from any code in the same
    ''' assembly. Renaming or retyping one of these fields means changing every reference to it
    ''' across the assembly, including code that reads its value.
    ''' </summary>
    Friend WithEvents cboPage8_01 As DevExpress.XtraEditors.ComboBoxEdit

    ''' <summary>
    ''' Being Shared, this stream and the writer below are one pair for the whole class, not one per
    ''' open form. Every instance of the form reads and replaces the same two fields.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    ''' <summary>
    ''' A StreamWriter holds written text in its own buffer until it is flushed or closed. The
    ''' FileStream under it may not yet hold recent writes.
    ''' </summary>
    Public Shared streamWriter As System.IO.StreamWriter

End Class

' Declares the controls and working state of a designer-generated partial form class that inherits
' from _Base. The controls are labels, combo boxes and text boxes for one page of entries, a grid
' with its view and three columns, and several buttons. Option Strict On makes the compiler reject
' implicit narrowing conversions and late binding throughout this file. The shared file stream and
' writer exist once for the whole class, while the remaining private fields hold separate values
' for each form instance.
Option Strict On
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Math
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports RenroRia

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TestScroll
    Inherits _Base

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through a Handles
    ''' clause, and assigning a different control to a field moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboPage8_01 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPage8_04 As DevExpress.XtraEditors.TextEdit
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
    ''' The grid control shows its rows through a GridView, which is declared on the next line.
    ''' </summary>
    Friend WithEvents grdItemlist As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvItemlist As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' As Public Shared fields, this stream and the writer below form a single pair for the whole
    ''' class. Every open TestScroll form and any other code can reach them, so they are not kept
    ''' per instance.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Until some code assigns them, these instance fields hold Nothing for the strings and 0 for
    ''' the integers.
    ''' </summary>
    Private strErrmsg As String
    Private strCurrentRouteSortOrder As String
    Private intRecordCount As Integer
    Private strCommandText As String
    Private intCurrentTotalPages As Integer

End Class

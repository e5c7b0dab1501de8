Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetHosePipingInspectionDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping2expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping2exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping3oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping3o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping3d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping3expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping3exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping4oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping4o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping4dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping4d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping4expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping4exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping5oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping5o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping5dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping5d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping5expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping5exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping6oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping6o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping6dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping6d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping6expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping6exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping7oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping7o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping7dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping7d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping7expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping7exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping8oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping8o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping8dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping8d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping8expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping8exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evalveoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevalveo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evalvedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevalved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evalveexplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevalveexpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank1explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank1expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank2explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank2expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank3oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank3o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank3d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank3explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank3expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank4oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank4o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank4dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank4d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tank4explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank4expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hoseidnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhoseidnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hosedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhosedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tankokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntankok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetHosePipingInspectionDataRow
            Get
                Return CType(Me.Rows(index),GetHosePipingInspectionDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetHosePipingInspectionDataRowChanging As GetHosePipingInspectionDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetHosePipingInspectionDataRowChanged As GetHosePipingInspectionDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetHosePipingInspectionDataRowDeleting As GetHosePipingInspectionDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetHosePipingInspectionDataRowDeleted As GetHosePipingInspectionDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetHosePipingInspectionDataRow(ByVal row As GetHosePipingInspectionDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetHosePipingInspectionDataRow( _
                    ByVal currentdate As Date,  _
                    ByVal trcktnknum As String,  _
                    ByVal delhose1o As Boolean,  _
                    ByVal delhose1d As Boolean,  _
                    ByVal delhose1ex As String,  _
                    ByVal delhose2o As Boolean,  _
                    ByVal delhose2d As Boolean,  _
                    ByVal delhose2ex As String,  _
                    ByVal delhose3o As Boolean,  _
                    ByVal delhose3d As Boolean,  _
                    ByVal delhose3ex As String,  _
                    ByVal delhose4o As Boolean,  _
                    ByVal delhose4d As Boolean,  _
                    ByVal delhose4ex As String,  _
                    ByVal delhose5o As Boolean,  _
                    ByVal delhose5d As Boolean,  _
                    ByVal delhose5ex As String,  _
                    ByVal delhose6o As Boolean,  _
                    ByVal delhose6d As Boolean,  _
                    ByVal delhose6ex As String,  _
                    ByVal delhose7o As Boolean,  _
                    ByVal delhose7d As Boolean,  _
                    ByVal delhose7ex As String,  _
                    ByVal delhose8o As Boolean,  _
                    ByVal delhose8d As Boolean,  _
                    ByVal delhose8ex As String,  _
                    ByVal delhose9o As Boolean,  _
                    ByVal delhose9d As Boolean,  _
                    ByVal delhose9ex As String,  _
                    ByVal piping1o As Boolean,  _
                    ByVal piping1d As Boolean,  _
                    ByVal piping1exp As String,  _
                    ByVal piping2o As Boolean,  _
                    ByVal piping2d As Boolean,  _
                    ByVal piping2exp As String,  _
                    ByVal piping3o As Boolean,  _
                    ByVal piping3d As Boolean,  _
                    ByVal piping3exp As String,  _
                    ByVal piping4o As Boolean,  _
                    ByVal piping4d As Boolean,  _
                    ByVal piping4exp As String,  _
                    ByVal piping5o As Boolean,  _
                    ByVal piping5d As Boolean,  _
                    ByVal piping5exp As String,  _
                    ByVal piping6o As Boolean,  _
                    ByVal piping6d As Boolean,  _
                    ByVal piping6exp As String,  _
                    ByVal piping7o As Boolean,  _
                    ByVal piping7d As Boolean,  _
                    ByVal piping7exp As String,  _
                    ByVal piping8o As Boolean,  _
                    ByVal piping8d As Boolean,  _
                    ByVal piping8exp As String,  _
                    ByVal evalveo As Boolean,  _
                    ByVal evalved As Boolean,  _
                    ByVal evalveexpl As String,  _
                    ByVal tank1o As Boolean,  _
                    ByVal tank1d As Boolean,  _
                    ByVal tank1expl As String,  _
                    ByVal tank2o As Boolean,  _
                    ByVal tank2d As Boolean,  _
                    ByVal tank2expl As String,  _
                    ByVal tank3o As Boolean,  _
                    ByVal tank3d As Boolean,  _
                    ByVal tank3expl As String,  _
                    ByVal tank4o As Boolean,  _
                    ByVal tank4d As Boolean,  _
                    ByVal tank4expl As String,  _
                    ByVal hoseidnum As String,  _
                    ByVal hosedate As Date,  _
                    ByVal tankok As Boolean) As GetHosePipingInspectionDataRow
            Dim rowGetHosePipingInspectionDataRow As GetHosePipingInspectionDataRow = CType(Me.NewRow,GetHosePipingInspectionDataRow)
            Dim columnValuesArray() As Object = New Object() {currentdate, trcktnknum, delhose1o, delhose1d, delhose1ex, delhose2o, delhose2d, delhose2ex, delhose3o, delhose3d, delhose3ex, delhose4o, delhose4d, delhose4ex, delhose5o, delhose5d, delhose5ex, delhose6o, delhose6d, delhose6ex, delhose7o, delhose7d, delhose7ex, delhose8o, delhose8d, delhose8ex, delhose9o, delhose9d, delhose9ex, piping1o, piping1d, piping1exp, piping2o, piping2d, piping2exp, piping3o, piping3d, piping3exp, piping4o, piping4d, piping4exp, piping5o, piping5d, piping5exp, piping6o, piping6d, piping6exp, piping7o, piping7d, piping7exp, piping8o, piping8d, piping8exp, evalveo, evalved, evalveexpl, tank1o, tank1d, tank1expl, tank2o, tank2d, tank2expl, tank3o, tank3d, tank3expl, tank4o, tank4d, tank4expl, hoseidnum, hosedate, tankok}
            rowGetHosePipingInspectionDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetHosePipingInspectionDataRow)
            Return rowGetHosePipingInspectionDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetHosePipingInspectionDataDataTable = CType(MyBase.Clone,GetHosePipingInspectionDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetHosePipingInspectionDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncurrentdate = MyBase.Columns("currentdate")
            Me.columntrcktnknum = MyBase.Columns("trcktnknum")
            Me.columndelhose1o = MyBase.Columns("delhose1o")
            Me.columndelhose1d = MyBase.Columns("delhose1d")
            Me.columndelhose1ex = MyBase.Columns("delhose1ex")
            Me.columndelhose2o = MyBase.Columns("delhose2o")
            Me.columndelhose2d = MyBase.Columns("delhose2d")
            Me.columndelhose2ex = MyBase.Columns("delhose2ex")
            Me.columndelhose3o = MyBase.Columns("delhose3o")
            Me.columndelhose3d = MyBase.Columns("delhose3d")
            Me.columndelhose3ex = MyBase.Columns("delhose3ex")
            Me.columndelhose4o = MyBase.Columns("delhose4o")
            Me.columndelhose4d = MyBase.Columns("delhose4d")
            Me.columndelhose4ex = MyBase.Columns("delhose4ex")
            Me.columndelhose5o = MyBase.Columns("delhose5o")
            Me.columndelhose5d = MyBase.Columns("delhose5d")
            Me.columndelhose5ex = MyBase.Columns("delhose5ex")
            Me.columndelhose6o = MyBase.Columns("delhose6o")
            Me.columndelhose6d = MyBase.Columns("delhose6d")
            Me.columndelhose6ex = MyBase.Columns("delhose6ex")
            Me.columndelhose7o = MyBase.Columns("delhose7o")
            Me.columndelhose7d = MyBase.Columns("delhose7d")
            Me.columndelhose7ex = MyBase.Columns("delhose7ex")
            Me.columndelhose8o = MyBase.Columns("delhose8o")
            Me.columndelhose8d = MyBase.Columns("delhose8d")
            Me.columndelhose8ex = MyBase.Columns("delhose8ex")
            Me.columndelhose9o = MyBase.Columns("delhose9o")
            Me.columndelhose9d = MyBase.Columns("delhose9d")
            Me.columndelhose9ex = MyBase.Columns("delhose9ex")
            Me.columnpiping1o = MyBase.Columns("piping1o")
            Me.columnpiping1d = MyBase.Columns("piping1d")
            Me.columnpiping1exp = MyBase.Columns("piping1exp")
            Me.columnpiping2o = MyBase.Columns("piping2o")
            Me.columnpiping2d = MyBase.Columns("piping2d")
            Me.columnpiping2exp = MyBase.Columns("piping2exp")
            Me.columnpiping3o = MyBase.Columns("piping3o")
            Me.columnpiping3d = MyBase.Columns("piping3d")
            Me.columnpiping3exp = MyBase.Columns("piping3exp")
            Me.columnpiping4o = MyBase.Columns("piping4o")
            Me.columnpiping4d = MyBase.Columns("piping4d")
            Me.columnpiping4exp = MyBase.Columns("piping4exp")
            Me.columnpiping5o = MyBase.Columns("piping5o")
            Me.columnpiping5d = MyBase.Columns("piping5d")
            Me.columnpiping5exp = MyBase.Columns("piping5exp")
            Me.columnpiping6o = MyBase.Columns("piping6o")
            Me.columnpiping6d = MyBase.Columns("piping6d")
            Me.columnpiping6exp = MyBase.Columns("piping6exp")
            Me.columnpiping7o = MyBase.Columns("piping7o")
            Me.columnpiping7d = MyBase.Columns("piping7d")
            Me.columnpiping7exp = MyBase.Columns("piping7exp")
            Me.columnpiping8o = MyBase.Columns("piping8o")
            Me.columnpiping8d = MyBase.Columns("piping8d")
            Me.columnpiping8exp = MyBase.Columns("piping8exp")
            Me.columnevalveo = MyBase.Columns("evalveo")
            Me.columnevalved = MyBase.Columns("evalved")
            Me.columnevalveexpl = MyBase.Columns("evalveexpl")
            Me.columntank1o = MyBase.Columns("tank1o")
            Me.columntank1d = MyBase.Columns("tank1d")
            Me.columntank1expl = MyBase.Columns("tank1expl")
            Me.columntank2o = MyBase.Columns("tank2o")
            Me.columntank2d = MyBase.Columns("tank2d")
            Me.columntank2expl = MyBase.Columns("tank2expl")
            Me.columntank3o = MyBase.Columns("tank3o")
            Me.columntank3d = MyBase.Columns("tank3d")
            Me.columntank3expl = MyBase.Columns("tank3expl")
            Me.columntank4o = MyBase.Columns("tank4o")
            Me.columntank4d = MyBase.Columns("tank4d")
            Me.columntank4expl = MyBase.Columns("tank4expl")
            Me.columnhoseidnum = MyBase.Columns("hoseidnum")
            Me.columnhosedate = MyBase.Columns("hosedate")
            Me.columntankok = MyBase.Columns("tankok")
        End Sub
        
    End Class
    
End Class

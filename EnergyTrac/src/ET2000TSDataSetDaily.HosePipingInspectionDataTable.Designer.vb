Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetHosePipingInspectionDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetHosePipingInspectionDataRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncurrentdate = New Global.System.Data.DataColumn("currentdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrentdate)
            Me.columntrcktnknum = New Global.System.Data.DataColumn("trcktnknum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrcktnknum)
            Me.columndelhose1o = New Global.System.Data.DataColumn("delhose1o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose1o)
            Me.columndelhose1d = New Global.System.Data.DataColumn("delhose1d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose1d)
            Me.columndelhose1ex = New Global.System.Data.DataColumn("delhose1ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose1ex)
            Me.columndelhose2o = New Global.System.Data.DataColumn("delhose2o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose2o)
            Me.columndelhose2d = New Global.System.Data.DataColumn("delhose2d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose2d)
            Me.columndelhose2ex = New Global.System.Data.DataColumn("delhose2ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose2ex)
            Me.columndelhose3o = New Global.System.Data.DataColumn("delhose3o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose3o)
            Me.columndelhose3d = New Global.System.Data.DataColumn("delhose3d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose3d)
            Me.columndelhose3ex = New Global.System.Data.DataColumn("delhose3ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose3ex)
            Me.columndelhose4o = New Global.System.Data.DataColumn("delhose4o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose4o)
            Me.columndelhose4d = New Global.System.Data.DataColumn("delhose4d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose4d)
            Me.columndelhose4ex = New Global.System.Data.DataColumn("delhose4ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose4ex)
            Me.columndelhose5o = New Global.System.Data.DataColumn("delhose5o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose5o)
            Me.columndelhose5d = New Global.System.Data.DataColumn("delhose5d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose5d)
            Me.columndelhose5ex = New Global.System.Data.DataColumn("delhose5ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose5ex)
            Me.columndelhose6o = New Global.System.Data.DataColumn("delhose6o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose6o)
            Me.columndelhose6d = New Global.System.Data.DataColumn("delhose6d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose6d)
            Me.columndelhose6ex = New Global.System.Data.DataColumn("delhose6ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose6ex)
            Me.columndelhose7o = New Global.System.Data.DataColumn("delhose7o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose7o)
            Me.columndelhose7d = New Global.System.Data.DataColumn("delhose7d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose7d)
            Me.columndelhose7ex = New Global.System.Data.DataColumn("delhose7ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose7ex)
            Me.columndelhose8o = New Global.System.Data.DataColumn("delhose8o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose8o)
            Me.columndelhose8d = New Global.System.Data.DataColumn("delhose8d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose8d)
            Me.columndelhose8ex = New Global.System.Data.DataColumn("delhose8ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose8ex)
            Me.columndelhose9o = New Global.System.Data.DataColumn("delhose9o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose9o)
            Me.columndelhose9d = New Global.System.Data.DataColumn("delhose9d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose9d)
            Me.columndelhose9ex = New Global.System.Data.DataColumn("delhose9ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelhose9ex)
            Me.columnpiping1o = New Global.System.Data.DataColumn("piping1o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping1o)
            Me.columnpiping1d = New Global.System.Data.DataColumn("piping1d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping1d)
            Me.columnpiping1exp = New Global.System.Data.DataColumn("piping1exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping1exp)
            Me.columnpiping2o = New Global.System.Data.DataColumn("piping2o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping2o)
            Me.columnpiping2d = New Global.System.Data.DataColumn("piping2d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping2d)
            Me.columnpiping2exp = New Global.System.Data.DataColumn("piping2exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping2exp)
            Me.columnpiping3o = New Global.System.Data.DataColumn("piping3o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping3o)
            Me.columnpiping3d = New Global.System.Data.DataColumn("piping3d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping3d)
            Me.columnpiping3exp = New Global.System.Data.DataColumn("piping3exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping3exp)
            Me.columnpiping4o = New Global.System.Data.DataColumn("piping4o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping4o)
            Me.columnpiping4d = New Global.System.Data.DataColumn("piping4d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping4d)
            Me.columnpiping4exp = New Global.System.Data.DataColumn("piping4exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping4exp)
            Me.columnpiping5o = New Global.System.Data.DataColumn("piping5o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping5o)
            Me.columnpiping5d = New Global.System.Data.DataColumn("piping5d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping5d)
            Me.columnpiping5exp = New Global.System.Data.DataColumn("piping5exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping5exp)
            Me.columnpiping6o = New Global.System.Data.DataColumn("piping6o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping6o)
            Me.columnpiping6d = New Global.System.Data.DataColumn("piping6d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping6d)
            Me.columnpiping6exp = New Global.System.Data.DataColumn("piping6exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping6exp)
            Me.columnpiping7o = New Global.System.Data.DataColumn("piping7o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping7o)
            Me.columnpiping7d = New Global.System.Data.DataColumn("piping7d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping7d)
            Me.columnpiping7exp = New Global.System.Data.DataColumn("piping7exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping7exp)
            Me.columnpiping8o = New Global.System.Data.DataColumn("piping8o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping8o)
            Me.columnpiping8d = New Global.System.Data.DataColumn("piping8d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping8d)
            Me.columnpiping8exp = New Global.System.Data.DataColumn("piping8exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpiping8exp)
            Me.columnevalveo = New Global.System.Data.DataColumn("evalveo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevalveo)
            Me.columnevalved = New Global.System.Data.DataColumn("evalved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevalved)
            Me.columnevalveexpl = New Global.System.Data.DataColumn("evalveexpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevalveexpl)
            Me.columntank1o = New Global.System.Data.DataColumn("tank1o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank1o)
            Me.columntank1d = New Global.System.Data.DataColumn("tank1d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank1d)
            Me.columntank1expl = New Global.System.Data.DataColumn("tank1expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank1expl)
            Me.columntank2o = New Global.System.Data.DataColumn("tank2o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank2o)
            Me.columntank2d = New Global.System.Data.DataColumn("tank2d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank2d)
            Me.columntank2expl = New Global.System.Data.DataColumn("tank2expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank2expl)
            Me.columntank3o = New Global.System.Data.DataColumn("tank3o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank3o)
            Me.columntank3d = New Global.System.Data.DataColumn("tank3d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank3d)
            Me.columntank3expl = New Global.System.Data.DataColumn("tank3expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank3expl)
            Me.columntank4o = New Global.System.Data.DataColumn("tank4o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank4o)
            Me.columntank4d = New Global.System.Data.DataColumn("tank4d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank4d)
            Me.columntank4expl = New Global.System.Data.DataColumn("tank4expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank4expl)
            Me.columnhoseidnum = New Global.System.Data.DataColumn("hoseidnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhoseidnum)
            Me.columnhosedate = New Global.System.Data.DataColumn("hosedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhosedate)
            Me.columntankok = New Global.System.Data.DataColumn("tankok", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntankok)
            Me.columntrcktnknum.MaxLength = 10
            Me.columndelhose1ex.MaxLength = 50
            Me.columndelhose2ex.MaxLength = 50
            Me.columndelhose3ex.MaxLength = 50
            Me.columndelhose4ex.MaxLength = 50
            Me.columndelhose5ex.MaxLength = 50
            Me.columndelhose6ex.MaxLength = 50
            Me.columndelhose7ex.MaxLength = 50
            Me.columndelhose8ex.MaxLength = 50
            Me.columndelhose9ex.MaxLength = 50
            Me.columnpiping1exp.MaxLength = 50
            Me.columnpiping2exp.MaxLength = 50
            Me.columnpiping3exp.MaxLength = 50
            Me.columnpiping4exp.MaxLength = 50
            Me.columnpiping5exp.MaxLength = 50
            Me.columnpiping6exp.MaxLength = 50
            Me.columnpiping7exp.MaxLength = 50
            Me.columnpiping8exp.MaxLength = 50
            Me.columnevalveexpl.MaxLength = 50
            Me.columntank1expl.MaxLength = 50
            Me.columntank2expl.MaxLength = 50
            Me.columntank3expl.MaxLength = 50
            Me.columntank4expl.MaxLength = 50
            Me.columnhoseidnum.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetHosePipingInspectionDataRow() As GetHosePipingInspectionDataRow
            Return CType(Me.NewRow,GetHosePipingInspectionDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetHosePipingInspectionDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetHosePipingInspectionDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetHosePipingInspectionDataRowChanged(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row,GetHosePipingInspectionDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetHosePipingInspectionDataRowChanging(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row,GetHosePipingInspectionDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetHosePipingInspectionDataRowDeleted(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row,GetHosePipingInspectionDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetHosePipingInspectionDataRowDeleting(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row,GetHosePipingInspectionDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetHosePipingInspectionDataRow(ByVal row As GetHosePipingInspectionDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

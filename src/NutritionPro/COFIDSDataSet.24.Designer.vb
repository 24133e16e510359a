Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MeatCutsDataTable
        Inherits Global.System.Data.TypedTableBase(Of MeatCutsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeatCutsRowChanging As MeatCutsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeatCutsRowChanged As MeatCutsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeatCutsRowDeleting As MeatCutsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeatCutsRowDeleted As MeatCutsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMeatCutsRow(ByVal row As MeatCutsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMeatCutsRow( _
                    ByVal FoodCode As String,  _
                    ByVal FoodGroup As String,  _
                    ByVal FoodName As String,  _
                    ByVal KCALS As String,  _
                    ByVal KJ As String,  _
                    ByVal CHO As String,  _
                    ByVal PROT As String,  _
                    ByVal STAR As String,  _
                    ByVal TOTSUG As String,  _
                    ByVal FAT As String,  _
                    ByVal MONOFOD As String,  _
                    ByVal SATFOD As String,  _
                    ByVal FODTRANS As String,  _
                    ByVal POLYFOD As String,  _
                    ByVal NA As String,  _
                    ByVal totnit As String,  _
                    ByVal WATER As String,  _
                    ByVal chol As String,  _
                    ByVal CA As String,  _
                    ByVal K As String,  _
                    ByVal MG As String,  _
                    ByVal FE As String,  _
                    ByVal p As String,  _
                    ByVal CU As String,  _
                    ByVal CL As String,  _
                    ByVal ZN As String,  _
                    ByVal MN As String,  _
                    ByVal I As String,  _
                    ByVal SE As String,  _
                    ByVal CAREQU As String,  _
                    ByVal RET As String,  _
                    ByVal VITD As String,  _
                    ByVal THIA As String,  _
                    ByVal VITE As String,  _
                    ByVal NIAC As String,  _
                    ByVal RIBO As String,  _
                    ByVal TRYP60 As String,  _
                    ByVal VITB12 As String,  _
                    ByVal VITB6 As String,  _
                    ByVal FOLT As String,  _
                    ByVal BIOT As String,  _
                    ByVal PANTO As String,  _
                    ByVal VITC As String) As MeatCutsRow
            Dim rowMeatCutsRow As MeatCutsRow = CType(Me.NewRow,MeatCutsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FoodCode, FoodGroup, FoodName, KCALS, KJ, CHO, PROT, STAR, TOTSUG, FAT, MONOFOD, SATFOD, FODTRANS, POLYFOD, NA, totnit, WATER, chol, CA, K, MG, FE, p, CU, CL, ZN, MN, I, SE, CAREQU, RET, VITD, THIA, VITE, NIAC, RIBO, TRYP60, VITB12, VITB6, FOLT, BIOT, PANTO, VITC}
            rowMeatCutsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMeatCutsRow)
            Return rowMeatCutsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As MeatCutsRow
            Return CType(Me.Rows.Find(New Object() {ID}),MeatCutsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MeatCutsDataTable = CType(MyBase.Clone,MeatCutsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MeatCutsDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

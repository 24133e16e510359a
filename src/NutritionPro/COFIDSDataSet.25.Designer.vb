Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class meatDataTable
        Inherits Global.System.Data.TypedTableBase(Of meatRow)
        
        Private columnNA As Global.System.Data.DataColumn
        
        Private columnWATER As Global.System.Data.DataColumn
        
        Private columntotnit As Global.System.Data.DataColumn
        
        Private columnchol As Global.System.Data.DataColumn
        
        Private columnK As Global.System.Data.DataColumn
        
        Private columnCA As Global.System.Data.DataColumn
        
        Private columnMG As Global.System.Data.DataColumn
        
        Private columnp As Global.System.Data.DataColumn
        
        Private columnFE As Global.System.Data.DataColumn
        
        Private columnCU As Global.System.Data.DataColumn
        
        Private columnZN As Global.System.Data.DataColumn
        
        Private columnCL As Global.System.Data.DataColumn
        
        Private columnMN As Global.System.Data.DataColumn
        
        Private columnSE As Global.System.Data.DataColumn
        
        Private columnI As Global.System.Data.DataColumn
        
        Private columnRET As Global.System.Data.DataColumn
        
        Private columnCAREQU As Global.System.Data.DataColumn
        
        Private columnVITD As Global.System.Data.DataColumn
        
        Private columnVITE As Global.System.Data.DataColumn
        
        Private columnTHIA As Global.System.Data.DataColumn
        
        Private columnRIBO As Global.System.Data.DataColumn
        
        Private columnNIAC As Global.System.Data.DataColumn
        
        Private columnTRYP60 As Global.System.Data.DataColumn
        
        Private columnVITB6 As Global.System.Data.DataColumn
        
        Private columnVITB12 As Global.System.Data.DataColumn
        
        Private columnFOLT As Global.System.Data.DataColumn
        
        Private columnPANTO As Global.System.Data.DataColumn
        
        Private columnBIOT As Global.System.Data.DataColumn
        
        Private columnVITC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WATERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWATER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAREQUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAREQU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property THIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RIBOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIBO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NIACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRYP60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRYP60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITB12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PANTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPANTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As meatRow
            Get
                Return CType(Me.Rows(index),meatRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event meatRowChanging As meatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event meatRowChanged As meatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event meatRowDeleting As meatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event meatRowDeleted As meatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddmeatRow(ByVal row As meatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddmeatRow( _
                    ByVal FoodGroup As String,  _
                    ByVal FoodName As String,  _
                    ByVal KCALS As String,  _
                    ByVal KJ As String,  _
                    ByVal PROT As String,  _
                    ByVal CHO As String,  _
                    ByVal TOTSUG As String,  _
                    ByVal STAR As String,  _
                    ByVal FAT As String,  _
                    ByVal SATFOD As String,  _
                    ByVal MONOFOD As String,  _
                    ByVal POLYFOD As String,  _
                    ByVal FODTRANS As String,  _
                    ByVal NA As String,  _
                    ByVal WATER As String,  _
                    ByVal totnit As String,  _
                    ByVal chol As String,  _
                    ByVal K As String,  _
                    ByVal CA As String,  _
                    ByVal MG As String,  _
                    ByVal p As String,  _
                    ByVal FE As String,  _
                    ByVal CU As String,  _
                    ByVal ZN As String,  _
                    ByVal CL As String,  _
                    ByVal MN As String,  _
                    ByVal SE As String,  _
                    ByVal I As String,  _
                    ByVal RET As String,  _
                    ByVal CAREQU As String,  _
                    ByVal VITD As String,  _
                    ByVal VITE As String,  _
                    ByVal THIA As String,  _
                    ByVal RIBO As String,  _
                    ByVal NIAC As String,  _
                    ByVal TRYP60 As String,  _
                    ByVal VITB6 As String,  _
                    ByVal VITB12 As String,  _
                    ByVal FOLT As String,  _
                    ByVal PANTO As String,  _
                    ByVal BIOT As String,  _
                    ByVal VITC As String) As meatRow
            Dim rowmeatRow As meatRow = CType(Me.NewRow,meatRow)
            Dim columnValuesArray() As Object = New Object() {FoodGroup, FoodName, KCALS, KJ, PROT, CHO, TOTSUG, STAR, FAT, SATFOD, MONOFOD, POLYFOD, FODTRANS, NA, WATER, totnit, chol, K, CA, MG, p, FE, CU, ZN, CL, MN, SE, I, RET, CAREQU, VITD, VITE, THIA, RIBO, NIAC, TRYP60, VITB6, VITB12, FOLT, PANTO, BIOT, VITC}
            rowmeatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmeatRow)
            Return rowmeatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As meatDataTable = CType(MyBase.Clone,meatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New meatDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

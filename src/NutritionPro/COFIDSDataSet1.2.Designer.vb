Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class SFA_per_100gFADataTable
        Inherits Global.System.Data.TypedTableBase(Of SFA_per_100gFARow)
        
        Private columnFAC140Value As Global.System.Data.DataColumn
        
        Private columnFAC140xbValue As Global.System.Data.DataColumn
        
        Private columnFAC150Value As Global.System.Data.DataColumn
        
        Private columnFAC150xbValue As Global.System.Data.DataColumn
        
        Private columnFAC160Value As Global.System.Data.DataColumn
        
        Private columnFAC160xbValue As Global.System.Data.DataColumn
        
        Private columnFAC170Value As Global.System.Data.DataColumn
        
        Private columnFAC170xbValue As Global.System.Data.DataColumn
        
        Private columnFAC180Value As Global.System.Data.DataColumn
        
        Private columnFAC180xbValue As Global.System.Data.DataColumn
        
        Private columnFAC200Value As Global.System.Data.DataColumn
        
        Private columnFAC200xbValue As Global.System.Data.DataColumn
        
        Private columnFAC220Value As Global.System.Data.DataColumn
        
        Private columnFAC220xbValue As Global.System.Data.DataColumn
        
        Private columnFAC240Value As Global.System.Data.DataColumn
        
        Private columnFAC240xbValue As Global.System.Data.DataColumn
        
        Private columnFAC250xbValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC140ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC140Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC140xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC140xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC150ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC150Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC150xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC150xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC160ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC160Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC160xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC160xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC170ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC170Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC170xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC170xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC180ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC180Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC180xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC180xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC200ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC200Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC200xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC200xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC220ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC220Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC220xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC220xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC240ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC240Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC240xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC240xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC250xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC250xbValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SFA_per_100gFARow
            Get
                Return CType(Me.Rows(index),SFA_per_100gFARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFARowChanging As SFA_per_100gFARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFARowChanged As SFA_per_100gFARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFARowDeleting As SFA_per_100gFARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFARowDeleted As SFA_per_100gFARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSFA_per_100gFARow(ByVal row As SFA_per_100gFARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSFA_per_100gFARow(ByVal _parentFoodRowBy_8A0D0677_F423_4A09_BBB9_A64DA42E8AB1_ As FoodRow, ByVal FoodCode As String, ByVal FAC40 As String, ByVal FAC60 As String, ByVal FAC80 As String, ByVal FAC100 As String, ByVal FAC110xb As String, ByVal FAC120 As String, ByVal FAC120xb As String, ByVal FAC130xb As String, ByVal FAC140 As String, ByVal FAC140xb As String, ByVal FAC150 As String, ByVal FAC150xb As String, ByVal FAC160 As String, ByVal FAC160xb As String, ByVal FAC170 As String, ByVal FAC170xb As String, ByVal FAC180 As String, ByVal FAC180xb As String, ByVal FAC200 As String, ByVal FAC200xb As String, ByVal FAC220 As String, ByVal FAC220xb As String, ByVal FAC240 As String, ByVal FAC240xb As String, ByVal FAC250xb As String, ByVal UserEntered As Boolean, ByVal FAC40Value As Decimal, ByVal FAC100Value As Decimal, ByVal FAC60Value As Decimal, ByVal FAC80Value As Decimal, ByVal FAC110xbValue As Decimal, ByVal FAC120Value As Decimal, ByVal FAC120xbValue As Decimal, ByVal FAC130xbValue As Decimal, ByVal FAC140Value As Decimal, ByVal FAC140xbValue As Decimal, ByVal FAC150Value As Decimal, ByVal FAC150xbValue As Decimal, ByVal FAC160Value As Decimal, ByVal FAC160xbValue As Decimal, ByVal FAC170Value As Decimal, ByVal FAC170xbValue As Decimal, ByVal FAC180Value As Decimal, ByVal FAC180xbValue As Decimal, ByVal FAC200Value As Decimal, ByVal FAC200xbValue As Decimal, ByVal FAC220Value As Decimal, ByVal FAC220xbValue As Decimal, ByVal FAC240Value As Decimal, ByVal FAC240xbValue As Decimal, ByVal FAC250xbValue As Decimal) As SFA_per_100gFARow
            Dim rowSFA_per_100gFARow As SFA_per_100gFARow = CType(Me.NewRow,SFA_per_100gFARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, FAC40, FAC60, FAC80, FAC100, FAC110xb, FAC120, FAC120xb, FAC130xb, FAC140, FAC140xb, FAC150, FAC150xb, FAC160, FAC160xb, FAC170, FAC170xb, FAC180, FAC180xb, FAC200, FAC200xb, FAC220, FAC220xb, FAC240, FAC240xb, FAC250xb, UserEntered, FAC40Value, FAC100Value, FAC60Value, FAC80Value, FAC110xbValue, FAC120Value, FAC120xbValue, FAC130xbValue, FAC140Value, FAC140xbValue, FAC150Value, FAC150xbValue, FAC160Value, FAC160xbValue, FAC170Value, FAC170xbValue, FAC180Value, FAC180xbValue, FAC200Value, FAC200xbValue, FAC220Value, FAC220xbValue, FAC240Value, FAC240xbValue, FAC250xbValue}
            If (Not (_parentFoodRowBy_8A0D0677_F423_4A09_BBB9_A64DA42E8AB1_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_8A0D0677_F423_4A09_BBB9_A64DA42E8AB1_(0)
            End If
            rowSFA_per_100gFARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSFA_per_100gFARow)
            Return rowSFA_per_100gFARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As SFA_per_100gFARow
            Return CType(Me.Rows.Find(New Object() {ID}),SFA_per_100gFARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SFA_per_100gFADataTable = CType(MyBase.Clone,SFA_per_100gFADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SFA_per_100gFADataTable()
        End Function
        
    End Class
    
End Class
End Namespace

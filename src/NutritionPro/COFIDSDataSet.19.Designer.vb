Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SFA_per_100gFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of SFA_per_100gFoodRow)
        
        Private columnFOD200Value As Global.System.Data.DataColumn
        
        Private columnFOD200xbValue As Global.System.Data.DataColumn
        
        Private columnFOD220Value As Global.System.Data.DataColumn
        
        Private columnFOD220xbValue As Global.System.Data.DataColumn
        
        Private columnFOD240Value As Global.System.Data.DataColumn
        
        Private columnFOD240xbValue As Global.System.Data.DataColumn
        
        Private columnFOD250xbValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD200ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD200Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD200xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD200xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD220ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD220Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD220xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD220xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD240ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD240Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD240xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD240xbValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD250xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD250xbValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SFA_per_100gFoodRow
            Get
                Return CType(Me.Rows(index),SFA_per_100gFoodRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFoodRowChanging As SFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFoodRowChanged As SFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFoodRowDeleting As SFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SFA_per_100gFoodRowDeleted As SFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSFA_per_100gFoodRow(ByVal row As SFA_per_100gFoodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSFA_per_100gFoodRow( _
                    ByVal _parentFoodRowBy_CDE75B6B_D65C_4896_B94E_F622FB7D9C99_ As FoodRow,  _
                    ByVal FoodCode As String,  _
                    ByVal FOD40 As String,  _
                    ByVal FOD100 As String,  _
                    ByVal FOD60 As String,  _
                    ByVal FOD80 As String,  _
                    ByVal FOD110xb As String,  _
                    ByVal FOD120 As String,  _
                    ByVal FOD120xb As String,  _
                    ByVal FOD130 As String,  _
                    ByVal FOD130xb As String,  _
                    ByVal FOD140 As String,  _
                    ByVal FOD140xb As String,  _
                    ByVal FOD150 As String,  _
                    ByVal FOD150xb As String,  _
                    ByVal FOD160 As String,  _
                    ByVal FOD160xb As String,  _
                    ByVal FOD170 As String,  _
                    ByVal FOD170xb As String,  _
                    ByVal FOD180 As String,  _
                    ByVal FOD180xb As String,  _
                    ByVal FOD190 As String,  _
                    ByVal FOD200 As String,  _
                    ByVal FOD200xb As String,  _
                    ByVal FOD220 As String,  _
                    ByVal FOD220xb As String,  _
                    ByVal FOD240 As String,  _
                    ByVal FOD240xb As String,  _
                    ByVal FOD250xb As String,  _
                    ByVal UserEntered As Boolean,  _
                    ByVal FOD40Value As Decimal,  _
                    ByVal FOD100Value As Decimal,  _
                    ByVal FOD60Value As Decimal,  _
                    ByVal FOD80Value As Decimal,  _
                    ByVal FOD110xbValue As Decimal,  _
                    ByVal FOD120Value As Decimal,  _
                    ByVal FOD120xbValue As Decimal,  _
                    ByVal FOD130Value As Decimal,  _
                    ByVal FOD130xbValue As Decimal,  _
                    ByVal FOD140Value As Decimal,  _
                    ByVal FOD140xbValue As Decimal,  _
                    ByVal FOD150Value As Decimal,  _
                    ByVal FOD150xbValue As Decimal,  _
                    ByVal FOD160Value As Decimal,  _
                    ByVal FOD160xbValue As Decimal,  _
                    ByVal FOD170Value As Decimal,  _
                    ByVal FOD170xbValue As Decimal,  _
                    ByVal FOD180Value As Decimal,  _
                    ByVal FOD180xbValue As Decimal,  _
                    ByVal FOD190Value As Decimal,  _
                    ByVal FOD200Value As Decimal,  _
                    ByVal FOD200xbValue As Decimal,  _
                    ByVal FOD220Value As Decimal,  _
                    ByVal FOD220xbValue As Decimal,  _
                    ByVal FOD240Value As Decimal,  _
                    ByVal FOD240xbValue As Decimal,  _
                    ByVal FOD250xbValue As Decimal) As SFA_per_100gFoodRow
            Dim rowSFA_per_100gFoodRow As SFA_per_100gFoodRow = CType(Me.NewRow,SFA_per_100gFoodRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, FOD40, FOD100, FOD60, FOD80, FOD110xb, FOD120, FOD120xb, FOD130, FOD130xb, FOD140, FOD140xb, FOD150, FOD150xb, FOD160, FOD160xb, FOD170, FOD170xb, FOD180, FOD180xb, FOD190, FOD200, FOD200xb, FOD220, FOD220xb, FOD240, FOD240xb, FOD250xb, UserEntered, FOD40Value, FOD100Value, FOD60Value, FOD80Value, FOD110xbValue, FOD120Value, FOD120xbValue, FOD130Value, FOD130xbValue, FOD140Value, FOD140xbValue, FOD150Value, FOD150xbValue, FOD160Value, FOD160xbValue, FOD170Value, FOD170xbValue, FOD180Value, FOD180xbValue, FOD190Value, FOD200Value, FOD200xbValue, FOD220Value, FOD220xbValue, FOD240Value, FOD240xbValue, FOD250xbValue}
            If (Not (_parentFoodRowBy_CDE75B6B_D65C_4896_B94E_F622FB7D9C99_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_CDE75B6B_D65C_4896_B94E_F622FB7D9C99_(0)
            End If
            rowSFA_per_100gFoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSFA_per_100gFoodRow)
            Return rowSFA_per_100gFoodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As SFA_per_100gFoodRow
            Return CType(Me.Rows.Find(New Object() {ID}),SFA_per_100gFoodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SFA_per_100gFoodDataTable = CType(MyBase.Clone,SFA_per_100gFoodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SFA_per_100gFoodDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

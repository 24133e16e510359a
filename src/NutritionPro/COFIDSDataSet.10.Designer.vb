Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MUFA_per_100gFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of MUFA_per_100gFoodRow)
        
        Private columnFOD241Value As Global.System.Data.DataColumn
        
        Private columnFOD241cValue As Global.System.Data.DataColumn
        
        Private columnMONOFODtrValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD241ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD241Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD241cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD241cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFODtrValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFODtrValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MUFA_per_100gFoodRow
            Get
                Return CType(Me.Rows(index),MUFA_per_100gFoodRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100gFoodRowChanging As MUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100gFoodRowChanged As MUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100gFoodRowDeleting As MUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100gFoodRowDeleted As MUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMUFA_per_100gFoodRow(ByVal row As MUFA_per_100gFoodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMUFA_per_100gFoodRow(ByVal _parentFoodRowBy_6B4DC845_2546_41C4_A758_E299D21F7603_ As FoodRow, ByVal FoodCode As String, ByVal FOD101 As String, ByVal FOD101c As String, ByVal FOD121 As String, ByVal FOD121c As String, ByVal FOD141 As String, ByVal FOD141c As String, ByVal FOD151 As String, ByVal FOD151c As String, ByVal FOD161 As String, ByVal FOD161c As String, ByVal FOD171 As String, ByVal FOD171c As String, ByVal FOD181 As String, ByVal FOD181c As String, ByVal FOD181n7 As String, ByVal FOD181n9 As String, ByVal FOD201 As String, ByVal FOD201c As String, ByVal FOD221 As String, ByVal FOD221c As String, ByVal FOD221n11 As String, ByVal FOD221n9 As String, ByVal FOD241 As String, ByVal FOD241c As String, ByVal MONOFODtr As String, ByVal UserEntered As Boolean, ByVal FOD101Value As Decimal, ByVal FOD101cValue As Decimal, ByVal FOD121Value As Decimal, ByVal FOD121cValue As Decimal, ByVal FOD141Value As Decimal, ByVal FOD141cValue As Decimal, ByVal FOD151Value As Decimal, ByVal FOD151cValue As Decimal, ByVal FOD161Value As Decimal, ByVal FOD161cValue As Decimal, ByVal FOD171Value As Decimal, ByVal FOD171cValue As Decimal, ByVal FOD181Value As Decimal, ByVal FOD181cValue As Decimal, ByVal FOD181n7Value As Decimal, ByVal FOD181n9Value As Decimal, ByVal FOD201Value As Decimal, ByVal FOD201cValue As Decimal, ByVal FOD221Value As Decimal, ByVal FOD221cValue As Decimal, ByVal FOD221n11Value As Decimal, ByVal FOD221n9Value As Decimal, ByVal FOD241Value As Decimal, ByVal FOD241cValue As Decimal, ByVal MONOFODtrValue As Decimal) As MUFA_per_100gFoodRow
            Dim rowMUFA_per_100gFoodRow As MUFA_per_100gFoodRow = CType(Me.NewRow,MUFA_per_100gFoodRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, FOD101, FOD101c, FOD121, FOD121c, FOD141, FOD141c, FOD151, FOD151c, FOD161, FOD161c, FOD171, FOD171c, FOD181, FOD181c, FOD181n7, FOD181n9, FOD201, FOD201c, FOD221, FOD221c, FOD221n11, FOD221n9, FOD241, FOD241c, MONOFODtr, UserEntered, FOD101Value, FOD101cValue, FOD121Value, FOD121cValue, FOD141Value, FOD141cValue, FOD151Value, FOD151cValue, FOD161Value, FOD161cValue, FOD171Value, FOD171cValue, FOD181Value, FOD181cValue, FOD181n7Value, FOD181n9Value, FOD201Value, FOD201cValue, FOD221Value, FOD221cValue, FOD221n11Value, FOD221n9Value, FOD241Value, FOD241cValue, MONOFODtrValue}
            If (Not (_parentFoodRowBy_6B4DC845_2546_41C4_A758_E299D21F7603_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_6B4DC845_2546_41C4_A758_E299D21F7603_(0)
            End If
            rowMUFA_per_100gFoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMUFA_per_100gFoodRow)
            Return rowMUFA_per_100gFoodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As MUFA_per_100gFoodRow
            Return CType(Me.Rows.Find(New Object() {ID}),MUFA_per_100gFoodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MUFA_per_100gFoodDataTable = CType(MyBase.Clone,MUFA_per_100gFoodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MUFA_per_100gFoodDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

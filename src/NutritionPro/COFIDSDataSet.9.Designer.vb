Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MUFA_per_100FADataTable
        Inherits Global.System.Data.TypedTableBase(Of MUFA_per_100FARow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100FARowChanged As MUFA_per_100FARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100FARowDeleting As MUFA_per_100FARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100FARowDeleted As MUFA_per_100FARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMUFA_per_100FARow(ByVal row As MUFA_per_100FARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMUFA_per_100FARow( _
                    ByVal _parentFoodRowBy_D8DF20EB_A476_4F43_8577_3C2597B12674_ As FoodRow,  _
                    ByVal FoodCode As String,  _
                    ByVal FAC101 As String,  _
                    ByVal FAC101c As String,  _
                    ByVal FAC121 As String,  _
                    ByVal FAC121c As String,  _
                    ByVal FAC141 As String,  _
                    ByVal FAC141c As String,  _
                    ByVal FAC151 As String,  _
                    ByVal FAC151c As String,  _
                    ByVal FAC161 As String,  _
                    ByVal FAC161c As String,  _
                    ByVal FAC171 As String,  _
                    ByVal FAC171c As String,  _
                    ByVal FAC181 As String,  _
                    ByVal FAC181c As String,  _
                    ByVal FAC181n7 As String,  _
                    ByVal FAC181n9 As String,  _
                    ByVal FAC201 As String,  _
                    ByVal FAC201c As String,  _
                    ByVal FAC221 As String,  _
                    ByVal FAC221c As String,  _
                    ByVal FAC221n11 As String,  _
                    ByVal FAC221n9 As String,  _
                    ByVal FAC241 As String,  _
                    ByVal FAC241c As String,  _
                    ByVal MONOFACtr As String,  _
                    ByVal UserEntered As Boolean,  _
                    ByVal FAC101Value As Decimal,  _
                    ByVal FAC101cValue As Decimal,  _
                    ByVal FAC121Value As Decimal,  _
                    ByVal FAC121cValue As Decimal,  _
                    ByVal FAC141Value As Decimal,  _
                    ByVal FAC141cValue As Decimal,  _
                    ByVal FAC151Value As Decimal,  _
                    ByVal FAC151cValue As Decimal,  _
                    ByVal FAC161Value As Decimal,  _
                    ByVal FAC161cValue As Decimal,  _
                    ByVal FAC171Value As Decimal,  _
                    ByVal FAC171cValue As Decimal,  _
                    ByVal FAC181Value As Decimal,  _
                    ByVal FAC181cValue As Decimal,  _
                    ByVal FAC181n7Value As Decimal,  _
                    ByVal FAC181n9Value As Decimal,  _
                    ByVal FAC201Value As Decimal,  _
                    ByVal FAC201cValue As Decimal,  _
                    ByVal FAC221Value As Decimal,  _
                    ByVal FAC221cValue As Decimal,  _
                    ByVal FAC221n11Value As Decimal,  _
                    ByVal FAC221n9Value As Decimal,  _
                    ByVal FAC241Value As Decimal,  _
                    ByVal FAC241cValue As Decimal,  _
                    ByVal MONOFACtrValue As Decimal) As MUFA_per_100FARow
            Dim rowMUFA_per_100FARow As MUFA_per_100FARow = CType(Me.NewRow,MUFA_per_100FARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, FAC101, FAC101c, FAC121, FAC121c, FAC141, FAC141c, FAC151, FAC151c, FAC161, FAC161c, FAC171, FAC171c, FAC181, FAC181c, FAC181n7, FAC181n9, FAC201, FAC201c, FAC221, FAC221c, FAC221n11, FAC221n9, FAC241, FAC241c, MONOFACtr, UserEntered, FAC101Value, FAC101cValue, FAC121Value, FAC121cValue, FAC141Value, FAC141cValue, FAC151Value, FAC151cValue, FAC161Value, FAC161cValue, FAC171Value, FAC171cValue, FAC181Value, FAC181cValue, FAC181n7Value, FAC181n9Value, FAC201Value, FAC201cValue, FAC221Value, FAC221cValue, FAC221n11Value, FAC221n9Value, FAC241Value, FAC241cValue, MONOFACtrValue}
            If (Not (_parentFoodRowBy_D8DF20EB_A476_4F43_8577_3C2597B12674_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_D8DF20EB_A476_4F43_8577_3C2597B12674_(0)
            End If
            rowMUFA_per_100FARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMUFA_per_100FARow)
            Return rowMUFA_per_100FARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As MUFA_per_100FARow
            Return CType(Me.Rows.Find(New Object() {ID}),MUFA_per_100FARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MUFA_per_100FADataTable = CType(MyBase.Clone,MUFA_per_100FADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MUFA_per_100FADataTable()
        End Function
        
    End Class
    
End Class
End Namespace

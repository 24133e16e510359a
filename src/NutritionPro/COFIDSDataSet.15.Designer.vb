Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PUFA_per_100gFADataTable
        Inherits Global.System.Data.TypedTableBase(Of PUFA_per_100gFARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPUFA_per_100gFARow(ByVal _parentFoodRowBy_809BCBF7_043E_4070_A53B_1473E3510511_ As FoodRow, ByVal FoodCode As String, ByVal FAC163c As String, ByVal FAC164 As String, ByVal FAC182 As String, ByVal FAC182cn6 As String, ByVal FAC183 As String, ByVal FAC183cn3 As String, ByVal FAC183cn6 As String, ByVal FAC184 As String, ByVal FAC184cn3 As String, ByVal FAC18poly As String, ByVal FAC202 As String, ByVal FAC202cn6 As String, ByVal FAC203 As String, ByVal FAC203cn6 As String, ByVal FAC204 As String, ByVal FAC204cn6 As String, ByVal FAC205 As String, ByVal FAC205cn3 As String, ByVal FAC20poly As String, ByVal FAC215 As String, ByVal FAC215cn3 As String, ByVal FAC222 As String, ByVal FAC222cn6 As String, ByVal FAC223cn6 As String, ByVal FAC224 As String, ByVal FAC224cn6 As String, ByVal FAC225 As String, ByVal FAC225cn3 As String, ByVal FAC226 As String, ByVal FAC226cn3 As String, ByVal FAC22poly As String, ByVal POLYFACtr As String, ByVal UserEntered As Boolean, ByVal FAC163cValue As Decimal, ByVal FAC164Value As Decimal, ByVal FAC182Value As Decimal, ByVal FAC182cn6Value As Decimal, ByVal FAC183Value As Decimal, ByVal FAC183cn3Value As Decimal, ByVal FAC183cn6Value As Decimal, ByVal FAC184Value As Decimal, ByVal FAC184cn3Value As Decimal, ByVal FAC18polyValue As Decimal, ByVal FAC202Value As Decimal, ByVal FAC202cn6Value As Decimal, ByVal FAC203Value As Decimal, ByVal FAC203cn6Value As Decimal, ByVal FAC204Value As Decimal, ByVal FAC204cn6Value As Decimal, ByVal FAC205Value As Decimal, ByVal FAC205cn3Value As Decimal, ByVal FAC20polyValue As Decimal, ByVal FAC215Value As Decimal, ByVal FAC215cn3Value As Decimal, ByVal FAC222Value As Decimal, ByVal FAC222cn6Value As Decimal, ByVal FAC223cn6Value As Decimal, ByVal FAC224Value As Decimal, ByVal FAC224cn6Value As Decimal, ByVal FAC225Value As String, ByVal FAC225cn3Value As String, ByVal FAC226Value As String, ByVal FAC226cn3Value As String, ByVal FAC22polyValue As String, ByVal POLYFACtrValue As String) As PUFA_per_100gFARow
            Dim rowPUFA_per_100gFARow As PUFA_per_100gFARow = CType(Me.NewRow,PUFA_per_100gFARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, FAC163c, FAC164, FAC182, FAC182cn6, FAC183, FAC183cn3, FAC183cn6, FAC184, FAC184cn3, FAC18poly, FAC202, FAC202cn6, FAC203, FAC203cn6, FAC204, FAC204cn6, FAC205, FAC205cn3, FAC20poly, FAC215, FAC215cn3, FAC222, FAC222cn6, FAC223cn6, FAC224, FAC224cn6, FAC225, FAC225cn3, FAC226, FAC226cn3, FAC22poly, POLYFACtr, UserEntered, FAC163cValue, FAC164Value, FAC182Value, FAC182cn6Value, FAC183Value, FAC183cn3Value, FAC183cn6Value, FAC184Value, FAC184cn3Value, FAC18polyValue, FAC202Value, FAC202cn6Value, FAC203Value, FAC203cn6Value, FAC204Value, FAC204cn6Value, FAC205Value, FAC205cn3Value, FAC20polyValue, FAC215Value, FAC215cn3Value, FAC222Value, FAC222cn6Value, FAC223cn6Value, FAC224Value, FAC224cn6Value, FAC225Value, FAC225cn3Value, FAC226Value, FAC226cn3Value, FAC22polyValue, POLYFACtrValue}
            If (Not (_parentFoodRowBy_809BCBF7_043E_4070_A53B_1473E3510511_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_809BCBF7_043E_4070_A53B_1473E3510511_(0)
            End If
            rowPUFA_per_100gFARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPUFA_per_100gFARow)
            Return rowPUFA_per_100gFARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As PUFA_per_100gFARow
            Return CType(Me.Rows.Find(New Object() {ID}),PUFA_per_100gFARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PUFA_per_100gFADataTable = CType(MyBase.Clone,PUFA_per_100gFADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PUFA_per_100gFADataTable()
        End Function
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PUFA_per_100gFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of PUFA_per_100gFoodRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPUFA_per_100gFoodRow( _
                    ByVal _parentFoodRowBy_012EFD5F_A99E_4682_A03E_C69AC9B35A14_ As FoodRow,  _
                    ByVal FoodCode As String,  _
                    ByVal FOD162 As String,  _
                    ByVal FOD162c As String,  _
                    ByVal FOD163 As String,  _
                    ByVal FOD164 As String,  _
                    ByVal FOD164c As String,  _
                    ByVal FOD16poly As String,  _
                    ByVal FOD182 As String,  _
                    ByVal FOD182cn6 As String,  _
                    ByVal FOD183 As String,  _
                    ByVal FOD183cn3 As String,  _
                    ByVal FOD183cn6 As String,  _
                    ByVal FOD184 As String,  _
                    ByVal FOD184cn3 As String,  _
                    ByVal FOD18poly As String,  _
                    ByVal FOD202 As String,  _
                    ByVal FOD202cn6 As String,  _
                    ByVal FOD203 As String,  _
                    ByVal FOD203cn6 As String,  _
                    ByVal FOD204 As String,  _
                    ByVal FOD204cn6 As String,  _
                    ByVal FOD205 As String,  _
                    ByVal FOD205cn3 As String,  _
                    ByVal FOD20poly As String,  _
                    ByVal FOD215 As String,  _
                    ByVal FOD215cn3 As String,  _
                    ByVal FOD222 As String,  _
                    ByVal FOD222cn6 As String,  _
                    ByVal FOD223cn6 As String,  _
                    ByVal FOD224 As String,  _
                    ByVal FOD224cn6 As String,  _
                    ByVal FOD225 As String,  _
                    ByVal FOD225cn3 As String,  _
                    ByVal FOD226 As String,  _
                    ByVal FOD226cn3 As String,  _
                    ByVal FOD22poly As String,  _
                    ByVal POLYFODtr As String,  _
                    ByVal UserEntered As Boolean,  _
                    ByVal FOD162Value As Decimal,  _
                    ByVal FOD162cValue As Decimal,  _
                    ByVal FOD163Value As Decimal,  _
                    ByVal FOD164Value As Decimal,  _
                    ByVal FOD164cValue As Decimal,  _
                    ByVal FOD16polyValue As Decimal,  _
                    ByVal FOD182Value As Decimal,  _
                    ByVal FOD182cn6Value As Decimal,  _
                    ByVal FOD183Value As Decimal,  _
                    ByVal FOD183cn3Value As Decimal,  _
                    ByVal FOD183cn6Value As Decimal,  _
                    ByVal FOD184Value As Decimal,  _
                    ByVal FOD184cn3Value As Decimal,  _
                    ByVal FOD18polyValue As Decimal,  _
                    ByVal FOD202Value As Decimal,  _
                    ByVal FOD202cn6Value As Decimal,  _
                    ByVal FOD203Value As Decimal,  _
                    ByVal FOD203cn6Value As Decimal,  _
                    ByVal FOD204Value As Decimal,  _
                    ByVal FOD204cn6Value As Decimal,  _
                    ByVal FOD205Value As Decimal,  _
                    ByVal FOD205cn3Value As Decimal,  _
                    ByVal FOD20polyValue As Decimal,  _
                    ByVal FOD215Value As Decimal,  _
                    ByVal FOD215cn3Value As Decimal,  _
                    ByVal FOD222Value As Decimal,  _
                    ByVal FOD222cn6Value As Decimal,  _
                    ByVal FOD223cn6Value As Decimal,  _
                    ByVal FOD224Value As Decimal,  _
                    ByVal FOD224cn6Value As Decimal,  _
                    ByVal FOD225Value As Decimal,  _
                    ByVal FOD225cn3Value As Decimal,  _
                    ByVal FOD226Value As Decimal,  _
                    ByVal FOD226cn3Value As Decimal,  _
                    ByVal FOD22polyValue As Decimal,  _
                    ByVal POLYFODtrValue As Decimal) As PUFA_per_100gFoodRow
            Dim rowPUFA_per_100gFoodRow As PUFA_per_100gFoodRow = CType(Me.NewRow,PUFA_per_100gFoodRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, FOD162, FOD162c, FOD163, FOD164, FOD164c, FOD16poly, FOD182, FOD182cn6, FOD183, FOD183cn3, FOD183cn6, FOD184, FOD184cn3, FOD18poly, FOD202, FOD202cn6, FOD203, FOD203cn6, FOD204, FOD204cn6, FOD205, FOD205cn3, FOD20poly, FOD215, FOD215cn3, FOD222, FOD222cn6, FOD223cn6, FOD224, FOD224cn6, FOD225, FOD225cn3, FOD226, FOD226cn3, FOD22poly, POLYFODtr, UserEntered, FOD162Value, FOD162cValue, FOD163Value, FOD164Value, FOD164cValue, FOD16polyValue, FOD182Value, FOD182cn6Value, FOD183Value, FOD183cn3Value, FOD183cn6Value, FOD184Value, FOD184cn3Value, FOD18polyValue, FOD202Value, FOD202cn6Value, FOD203Value, FOD203cn6Value, FOD204Value, FOD204cn6Value, FOD205Value, FOD205cn3Value, FOD20polyValue, FOD215Value, FOD215cn3Value, FOD222Value, FOD222cn6Value, FOD223cn6Value, FOD224Value, FOD224cn6Value, FOD225Value, FOD225cn3Value, FOD226Value, FOD226cn3Value, FOD22polyValue, POLYFODtrValue}
            If (Not (_parentFoodRowBy_012EFD5F_A99E_4682_A03E_C69AC9B35A14_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_012EFD5F_A99E_4682_A03E_C69AC9B35A14_(0)
            End If
            rowPUFA_per_100gFoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPUFA_per_100gFoodRow)
            Return rowPUFA_per_100gFoodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As PUFA_per_100gFoodRow
            Return CType(Me.Rows.Find(New Object() {ID}),PUFA_per_100gFoodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PUFA_per_100gFoodDataTable = CType(MyBase.Clone,PUFA_per_100gFoodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PUFA_per_100gFoodDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

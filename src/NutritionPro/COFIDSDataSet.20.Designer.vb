Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vitamin_FractionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vitamin_FractionsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vitamin_FractionsRowChanging As Vitamin_FractionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vitamin_FractionsRowChanged As Vitamin_FractionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vitamin_FractionsRowDeleting As Vitamin_FractionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vitamin_FractionsRowDeleted As Vitamin_FractionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVitamin_FractionsRow(ByVal row As Vitamin_FractionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVitamin_FractionsRow( _
                    ByVal _parentFoodRowBy_B29E6AD2_264F_49E1_ADB4_B9C475D630DF_ As FoodRow, _
                    ByVal FoodCode As String, _
                    ByVal ALTRET As String, _
                    ByVal _13CISRET As String, _
                    ByVal ACAR As String, _
                    ByVal DEHYRET As String, _
                    ByVal RETALD As String, _
                    ByVal BCAR As String, _
                    ByVal CRYPT As String, _
                    ByVal _25OHD3 As String, _
                    ByVal LUT As String, _
                    ByVal LYCO As String, _
                    ByVal VITD3 As String, _
                    ByVal _5METHF As String, _
                    ByVal ATOPH As String, _
                    ByVal BTOPH As String, _
                    ByVal ATOTR As String, _
                    ByVal DTOPH As String, _
                    ByVal GTOPH As String, _
                    ByVal DTOTR As String, _
                    ByVal GTOTR As String, _
                    ByVal ALTRETValue As Decimal, _
                    ByVal _13CISRETValue As Decimal, _
                    ByVal ACARValue As Decimal, _
                    ByVal DEHYRETValue As Decimal, _
                    ByVal RETALDValue As Decimal, _
                    ByVal BCARValue As Decimal, _
                    ByVal CRYPTValue As Decimal, _
                    ByVal _25OHD3Value As Decimal, _
                    ByVal LUTValue As Decimal, _
                    ByVal LYCOValue As Decimal, _
                    ByVal VITD3Value As Decimal, _
                    ByVal _5METHFValue As Decimal, _
                    ByVal ATOPHValue As Decimal, _
                    ByVal BTOPHValue As Decimal, _
                    ByVal ATOTRValue As Decimal, _
                    ByVal DTOPHValue As Decimal, _
                    ByVal GTOPHValue As Decimal, _
                    ByVal DTOTRValue As Decimal, _
                    ByVal GTOTRValue As Decimal, _
                    ByVal UserEntered As Boolean) As Vitamin_FractionsRow
            Dim rowVitamin_FractionsRow As Vitamin_FractionsRow = CType(Me.NewRow,Vitamin_FractionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FoodCode, ALTRET, _13CISRET, ACAR, DEHYRET, RETALD, BCAR, CRYPT, _25OHD3, LUT, LYCO, VITD3, _5METHF, ATOPH, BTOPH, ATOTR, DTOPH, GTOPH, DTOTR, GTOTR, ALTRETValue, _13CISRETValue, ACARValue, DEHYRETValue, RETALDValue, BCARValue, CRYPTValue, _25OHD3Value, LUTValue, LYCOValue, VITD3Value, _5METHFValue, ATOPHValue, BTOPHValue, ATOTRValue, DTOPHValue, GTOPHValue, DTOTRValue, GTOTRValue, UserEntered}
            If (Not (_parentFoodRowBy_B29E6AD2_264F_49E1_ADB4_B9C475D630DF_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_B29E6AD2_264F_49E1_ADB4_B9C475D630DF_(0)
            End If
            rowVitamin_FractionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVitamin_FractionsRow)
            Return rowVitamin_FractionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Vitamin_FractionsRow
            Return CType(Me.Rows.Find(New Object() {ID}),Vitamin_FractionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vitamin_FractionsDataTable = CType(MyBase.Clone,Vitamin_FractionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vitamin_FractionsDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoodRow
        Inherits Global.System.Data.DataRow
        
        Private tableFood As FoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContainsDriedFruitsAndVegetablesNull()
            Me(Me.tableFood.ContainsDriedFruitsAndVegetableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContainsNutsNull() As Boolean
            Return Me.IsNull(Me.tableFood.ContainsNutsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContainsNutsNull()
            Me(Me.tableFood.ContainsNutsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFvnPercentageNull() As Boolean
            Return Me.IsNull(Me.tableFood.FVNPercentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFvnPercentageNull()
            Me(Me.tableFood.FVNPercentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetFactorsRows() As FactorsRow()
            If (Me.Table.ChildRelations("FK_tableFactors_tableFood") Is Nothing) Then
                Return New FactorsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableFactors_tableFood")),FactorsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetInorganicsRows() As InorganicsRow()
            If (Me.Table.ChildRelations("FK_tableInorganics_tableFood") Is Nothing) Then
                Return New InorganicsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableInorganics_tableFood")),InorganicsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetLabellingRows() As LabellingRow()
            If (Me.Table.ChildRelations("FK_tableLabelling_tableFood") Is Nothing) Then
                Return New LabellingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableLabelling_tableFood")),LabellingRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetMufaPer100FaRows() As MUFA_per_100FARow()
            If (Me.Table.ChildRelations("FK_tableMUFA_per_100FA_tableFood") Is Nothing) Then
                Return New MUFA_per_100FARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableMUFA_per_100FA_tableFood")),MUFA_per_100FARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetMufaPer100gFoodRows() As MUFA_per_100gFoodRow()
            If (Me.Table.ChildRelations("FK_tableMUFA_per_100gFood_tableFood") Is Nothing) Then
                Return New MUFA_per_100gFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableMUFA_per_100gFood_tableFood")),MUFA_per_100gFoodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNutrientFootnotesRows() As Nutrient_FootnotesRow()
            If (Me.Table.ChildRelations("FK_tableNutrient_Footnotes_tableFood") Is Nothing) Then
                Return New Nutrient_FootnotesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableNutrient_Footnotes_tableFood")),Nutrient_FootnotesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOfaPer100gFoodRows() As OFA_per_100gFoodRow()
            If (Me.Table.ChildRelations("FK_tableOFA_per_100gFood_tableFood") Is Nothing) Then
                Return New OFA_per_100gFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableOFA_per_100gFood_tableFood")),OFA_per_100gFoodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOrganicAcidsRows() As Organic_AcidsRow()
            If (Me.Table.ChildRelations("FK_tableOrganic_Acids_tableFood") Is Nothing) Then
                Return New Organic_AcidsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableOrganic_Acids_tableFood")),Organic_AcidsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPhytosterolsRows() As PhytosterolsRow()
            If (Me.Table.ChildRelations("FK_tablePhytosterols_tableFood") Is Nothing) Then
                Return New PhytosterolsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tablePhytosterols_tableFood")),PhytosterolsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetProximatesRows() As ProximatesRow()
            If (Me.Table.ChildRelations("FK_tableProximates_tableFood") Is Nothing) Then
                Return New ProximatesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableProximates_tableFood")),ProximatesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPufaPer100gFaRows() As PUFA_per_100gFARow()
            If (Me.Table.ChildRelations("FK_tablePUFA_per_100gFA_tableFood") Is Nothing) Then
                Return New PUFA_per_100gFARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tablePUFA_per_100gFA_tableFood")),PUFA_per_100gFARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPufaPer100gFoodRows() As PUFA_per_100gFoodRow()
            If (Me.Table.ChildRelations("FK_tablePUFA_per_100gFood_tableFood") Is Nothing) Then
                Return New PUFA_per_100gFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tablePUFA_per_100gFood_tableFood")),PUFA_per_100gFoodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSfaPer100gFaRows() As SFA_per_100gFARow()
            If (Me.Table.ChildRelations("FK_tableSFA_per_100gFA_tableFood") Is Nothing) Then
                Return New SFA_per_100gFARow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableSFA_per_100gFA_tableFood")),SFA_per_100gFARow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSfaPer100gFoodRows() As SFA_per_100gFoodRow()
            If (Me.Table.ChildRelations("FK_tableSFA_per_100gFood_tableFood") Is Nothing) Then
                Return New SFA_per_100gFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableSFA_per_100gFood_tableFood")),SFA_per_100gFoodRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetVitaminFractionsRows() As Vitamin_FractionsRow()
            If (Me.Table.ChildRelations("FK_tableVitamin_Fractions_tableFood") Is Nothing) Then
                Return New Vitamin_FractionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableVitamin_Fractions_tableFood")),Vitamin_FractionsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetVitaminsRows() As VitaminsRow()
            If (Me.Table.ChildRelations("FK_tableVitamins_tableFood") Is Nothing) Then
                Return New VitaminsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tableVitamins_tableFood")),VitaminsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Food_GroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFood_Groups As Food_GroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFood_Groups = CType(Me.Table,Food_GroupsDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace

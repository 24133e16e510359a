Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public NotInheritable Class LimitsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class Traffic_Light_LimitsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Traffic_Light_LimitsRow)
        
        Private columnFatGreen100mlDrink As Global.System.Data.DataColumn
        
        Private columnFatAmber100mlDrink As Global.System.Data.DataColumn
        
        Private columnFatRed100mlDrink As Global.System.Data.DataColumn
        
        Private columnSaturatesGreen100mlDrink As Global.System.Data.DataColumn
        
        Private columnSaturatesAmber100mlDrink As Global.System.Data.DataColumn
        
        Private columnSaturatesRed100mlDrink As Global.System.Data.DataColumn
        
        Private columnSugarsGreen100mlDrink As Global.System.Data.DataColumn
        
        Private columnSugarsAmber100mlDrink As Global.System.Data.DataColumn
        
        Private columnSugarsRed100mlDrink As Global.System.Data.DataColumn
        
        Private columnSaltGreen100mlDrink As Global.System.Data.DataColumn
        
        Private columnSaltAmber100mlDrink As Global.System.Data.DataColumn
        
        Private columnSaltRed100mlDrink As Global.System.Data.DataColumn
        
        Private columnCaloriesMale As Global.System.Data.DataColumn
        
        Private columnCaloriesFemale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FatGreen100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatGreen100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FatAmber100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatAmber100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FatRed100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatRed100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaturatesGreen100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesGreen100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaturatesAmber100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesAmber100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaturatesRed100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesRed100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SugarsGreen100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsGreen100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SugarsAmber100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsAmber100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SugarsRed100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsRed100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaltGreen100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltGreen100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaltAmber100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltAmber100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaltRed100mlDrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltRed100mlDrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaloriesMaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaloriesMale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaloriesFemaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaloriesFemale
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Traffic_Light_LimitsRow
            Get
                Return CType(Me.Rows(index),Traffic_Light_LimitsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Traffic_Light_LimitsRowChanging As Traffic_Light_LimitsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Traffic_Light_LimitsRowChanged As Traffic_Light_LimitsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Traffic_Light_LimitsRowDeleting As Traffic_Light_LimitsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Traffic_Light_LimitsRowDeleted As Traffic_Light_LimitsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTraffic_Light_LimitsRow(ByVal row As Traffic_Light_LimitsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTraffic_Light_LimitsRow( _
                    ByVal FatGreen100g As Decimal,  _
                    ByVal FatAmber100g As Decimal,  _
                    ByVal FatRed100g As Decimal,  _
                    ByVal FatRedPortion As Decimal,  _
                    ByVal SaturatesGreen100g As Decimal,  _
                    ByVal SaturatesAmber100g As Decimal,  _
                    ByVal SaturatesRed100g As Decimal,  _
                    ByVal SaturatesRedPortion As Decimal,  _
                    ByVal SugarsGreen100g As Decimal,  _
                    ByVal SugarsAmber100g As Decimal,  _
                    ByVal SugarsRed100g As Decimal,  _
                    ByVal SugarsRedPortion As Decimal,  _
                    ByVal SaltGreen100g As Decimal,  _
                    ByVal SaltAmber100g As Decimal,  _
                    ByVal SaltRed100g As Decimal,  _
                    ByVal SaltRedPortion As Decimal,  _
                    ByVal FatGreen100mlDrink As Decimal,  _
                    ByVal FatAmber100mlDrink As Decimal,  _
                    ByVal FatRed100mlDrink As Decimal,  _
                    ByVal SaturatesGreen100mlDrink As Decimal,  _
                    ByVal SaturatesAmber100mlDrink As Decimal,  _
                    ByVal SaturatesRed100mlDrink As Decimal,  _
                    ByVal SugarsGreen100mlDrink As Decimal,  _
                    ByVal SugarsAmber100mlDrink As Decimal,  _
                    ByVal SugarsRed100mlDrink As Decimal,  _
                    ByVal SaltGreen100mlDrink As Decimal,  _
                    ByVal SaltAmber100mlDrink As Decimal,  _
                    ByVal SaltRed100mlDrink As Decimal,  _
                    ByVal CaloriesMale As Decimal,  _
                    ByVal CaloriesFemale As Decimal) As Traffic_Light_LimitsRow
            Dim rowTraffic_Light_LimitsRow As Traffic_Light_LimitsRow = CType(Me.NewRow,Traffic_Light_LimitsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FatGreen100g, FatAmber100g, FatRed100g, FatRedPortion, SaturatesGreen100g, SaturatesAmber100g, SaturatesRed100g, SaturatesRedPortion, SugarsGreen100g, SugarsAmber100g, SugarsRed100g, SugarsRedPortion, SaltGreen100g, SaltAmber100g, SaltRed100g, SaltRedPortion, FatGreen100mlDrink, FatAmber100mlDrink, FatRed100mlDrink, SaturatesGreen100mlDrink, SaturatesAmber100mlDrink, SaturatesRed100mlDrink, SugarsGreen100mlDrink, SugarsAmber100mlDrink, SugarsRed100mlDrink, SaltGreen100mlDrink, SaltAmber100mlDrink, SaltRed100mlDrink, CaloriesMale, CaloriesFemale}
            rowTraffic_Light_LimitsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTraffic_Light_LimitsRow)
            Return rowTraffic_Light_LimitsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As Traffic_Light_LimitsRow
            Return CType(Me.Rows.Find(New Object() {Id}),Traffic_Light_LimitsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Traffic_Light_LimitsDataTable = CType(MyBase.Clone,Traffic_Light_LimitsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Traffic_Light_LimitsDataTable
        End Function
        
    End Class
    
End Class
End Namespace

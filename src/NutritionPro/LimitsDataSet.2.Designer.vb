Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class LimitsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RDA_Vitamins_MineralsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RDA_Vitamins_MineralsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnVitaminA As Global.System.Data.DataColumn
        
        Private columnVitaminD As Global.System.Data.DataColumn
        
        Private columnVitaminE As Global.System.Data.DataColumn
        
        Private columnVitaminC As Global.System.Data.DataColumn
        
        Private columnThiamin As Global.System.Data.DataColumn
        
        Private columnRiboflavin As Global.System.Data.DataColumn
        
        Private columnNiacin As Global.System.Data.DataColumn
        
        Private columnVitaminB6 As Global.System.Data.DataColumn
        
        Private columnFolacinFolicAcid As Global.System.Data.DataColumn
        
        Private columnVitaminB12 As Global.System.Data.DataColumn
        
        Private columnBiotin As Global.System.Data.DataColumn
        
        Private columnPantothenicAcid As Global.System.Data.DataColumn
        
        Private columnCalcium As Global.System.Data.DataColumn
        
        Private columnPhosphorus As Global.System.Data.DataColumn
        
        Private columnIron As Global.System.Data.DataColumn
        
        Private columnMagnesium As Global.System.Data.DataColumn
        
        Private columnZinc As Global.System.Data.DataColumn
        
        Private columnIodine As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnCalories As Global.System.Data.DataColumn
        
        Private columnProtein As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VitaminAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VitaminDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VitaminEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VitaminCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ThiaminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThiamin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RiboflavinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiboflavin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NiacinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiacin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VitaminB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FolacinFolicAcidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolacinFolicAcid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VitaminB12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminB12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BiotinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiotin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PantothenicAcidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPantothenicAcid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CalciumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhosphorusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhosphorus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MagnesiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagnesium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IodineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIodine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RDA_Vitamins_MineralsRow
            Get
                Return CType(Me.Rows(index),RDA_Vitamins_MineralsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDA_Vitamins_MineralsRowChanging As RDA_Vitamins_MineralsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDA_Vitamins_MineralsRowChanged As RDA_Vitamins_MineralsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDA_Vitamins_MineralsRowDeleting As RDA_Vitamins_MineralsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDA_Vitamins_MineralsRowDeleted As RDA_Vitamins_MineralsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRDA_Vitamins_MineralsRow(ByVal row As RDA_Vitamins_MineralsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRDA_Vitamins_MineralsRow( _
                    ByVal VitaminA As Decimal,  _
                    ByVal VitaminD As Decimal,  _
                    ByVal VitaminE As Decimal,  _
                    ByVal VitaminC As Decimal,  _
                    ByVal Thiamin As Decimal,  _
                    ByVal Riboflavin As Decimal,  _
                    ByVal Niacin As Decimal,  _
                    ByVal VitaminB6 As Decimal,  _
                    ByVal FolacinFolicAcid As Decimal,  _
                    ByVal VitaminB12 As Decimal,  _
                    ByVal Biotin As Decimal,  _
                    ByVal PantothenicAcid As Decimal,  _
                    ByVal Calcium As Decimal,  _
                    ByVal Phosphorus As Decimal,  _
                    ByVal Iron As Decimal,  _
                    ByVal Magnesium As Decimal,  _
                    ByVal Zinc As Decimal,  _
                    ByVal Iodine As Decimal,  _
                    ByVal Source As String,  _
                    ByVal Calories As Decimal,  _
                    ByVal Protein As Decimal) As RDA_Vitamins_MineralsRow
            Dim rowRDA_Vitamins_MineralsRow As RDA_Vitamins_MineralsRow = CType(Me.NewRow,RDA_Vitamins_MineralsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VitaminA, VitaminD, VitaminE, VitaminC, Thiamin, Riboflavin, Niacin, VitaminB6, FolacinFolicAcid, VitaminB12, Biotin, PantothenicAcid, Calcium, Phosphorus, Iron, Magnesium, Zinc, Iodine, Source, Calories, Protein}
            rowRDA_Vitamins_MineralsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRDA_Vitamins_MineralsRow)
            Return rowRDA_Vitamins_MineralsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As RDA_Vitamins_MineralsRow
            Return CType(Me.Rows.Find(New Object() {ID}),RDA_Vitamins_MineralsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDA_Vitamins_MineralsDataTable = CType(MyBase.Clone,RDA_Vitamins_MineralsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDA_Vitamins_MineralsDataTable()
        End Function
        
    End Class
    
End Class
End Namespace

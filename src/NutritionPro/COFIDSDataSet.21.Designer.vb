Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VitaminsDataTable
        Inherits Global.System.Data.TypedTableBase(Of VitaminsRow)
        
        Private columnFoodId As Global.System.Data.DataColumn
        
        Private columnFoodCode As Global.System.Data.DataColumn
        
        Private columnCAREQU As Global.System.Data.DataColumn
        
        Private columnRET As Global.System.Data.DataColumn
        
        Private columnRETEQU As Global.System.Data.DataColumn
        
        Private columnVITD As Global.System.Data.DataColumn
        
        Private columnVITE As Global.System.Data.DataColumn
        
        Private columnTHIA As Global.System.Data.DataColumn
        
        Private columnVITK1 As Global.System.Data.DataColumn
        
        Private columnNIAC As Global.System.Data.DataColumn
        
        Private columnRIBO As Global.System.Data.DataColumn
        
        Private columnNIACEQU As Global.System.Data.DataColumn
        
        Private columnTRYP60 As Global.System.Data.DataColumn
        
        Private columnVITB12 As Global.System.Data.DataColumn
        
        Private columnVITB6 As Global.System.Data.DataColumn
        
        Private columnFOLT As Global.System.Data.DataColumn
        
        Private columnBIOT As Global.System.Data.DataColumn
        
        Private columnPANTO As Global.System.Data.DataColumn
        
        Private columnVITC As Global.System.Data.DataColumn
        
        Private columnCAREQUValue As Global.System.Data.DataColumn
        
        Private columnRETValue As Global.System.Data.DataColumn
        
        Private columnRETEQUValue As Global.System.Data.DataColumn
        
        Private columnVITDValue As Global.System.Data.DataColumn
        
        Private columnVITEValue As Global.System.Data.DataColumn
        
        Private columnTHIAValue As Global.System.Data.DataColumn
        
        Private columnVITK1Value As Global.System.Data.DataColumn
        
        Private columnNIACValue As Global.System.Data.DataColumn
        
        Private columnRIBOValue As Global.System.Data.DataColumn
        
        Private columnNIACEQUValue As Global.System.Data.DataColumn
        
        Private columnTRYP60Value As Global.System.Data.DataColumn
        
        Private columnVITB12Value As Global.System.Data.DataColumn
        
        Private columnVITB6Value As Global.System.Data.DataColumn
        
        Private columnFOLTValue As Global.System.Data.DataColumn
        
        Private columnBIOTValue As Global.System.Data.DataColumn
        
        Private columnPANTOValue As Global.System.Data.DataColumn
        
        Private columnVITCValue As Global.System.Data.DataColumn
        
        Private columnUserEntered As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAREQUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAREQU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RETEQUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETEQU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property THIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITK1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITK1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NIACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RIBOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIBO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NIACEQUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIACEQU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRYP60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRYP60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITB12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PANTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPANTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAREQUValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAREQUValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RETValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RETEQUValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETEQUValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITDValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITDValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITEValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITEValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property THIAValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHIAValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITK1ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITK1Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NIACValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIACValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RIBOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIBOValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NIACEQUValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIACEQUValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRYP60ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRYP60Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITB12ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB12Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITB6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOLTValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLTValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BIOTValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOTValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PANTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPANTOValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VITCValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITCValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VitaminsRow
            Get
                Return CType(Me.Rows(index),VitaminsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VitaminsRowChanging As VitaminsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VitaminsRowChanged As VitaminsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VitaminsRowDeleting As VitaminsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VitaminsRowDeleted As VitaminsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVitaminsRow(ByVal row As VitaminsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace

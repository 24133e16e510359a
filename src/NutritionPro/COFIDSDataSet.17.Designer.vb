Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PUFA_per_100gFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of PUFA_per_100gFoodRow)
        
        Private columnFOD226 As Global.System.Data.DataColumn
        
        Private columnFOD226cn3 As Global.System.Data.DataColumn
        
        Private columnFOD22poly As Global.System.Data.DataColumn
        
        Private columnPOLYFODtr As Global.System.Data.DataColumn
        
        Private columnUserEntered As Global.System.Data.DataColumn
        
        Private columnFOD162Value As Global.System.Data.DataColumn
        
        Private columnFOD162cValue As Global.System.Data.DataColumn
        
        Private columnFOD163Value As Global.System.Data.DataColumn
        
        Private columnFOD164Value As Global.System.Data.DataColumn
        
        Private columnFOD164cValue As Global.System.Data.DataColumn
        
        Private columnFOD16polyValue As Global.System.Data.DataColumn
        
        Private columnFOD182Value As Global.System.Data.DataColumn
        
        Private columnFOD182cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD183Value As Global.System.Data.DataColumn
        
        Private columnFOD183cn3Value As Global.System.Data.DataColumn
        
        Private columnFOD183cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD184Value As Global.System.Data.DataColumn
        
        Private columnFOD184cn3Value As Global.System.Data.DataColumn
        
        Private columnFOD18polyValue As Global.System.Data.DataColumn
        
        Private columnFOD202Value As Global.System.Data.DataColumn
        
        Private columnFOD202cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD203Value As Global.System.Data.DataColumn
        
        Private columnFOD203cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD204Value As Global.System.Data.DataColumn
        
        Private columnFOD204cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD205Value As Global.System.Data.DataColumn
        
        Private columnFOD205cn3Value As Global.System.Data.DataColumn
        
        Private columnFOD20polyValue As Global.System.Data.DataColumn
        
        Private columnFOD215Value As Global.System.Data.DataColumn
        
        Private columnFOD215cn3Value As Global.System.Data.DataColumn
        
        Private columnFOD222Value As Global.System.Data.DataColumn
        
        Private columnFOD222cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD223cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD224Value As Global.System.Data.DataColumn
        
        Private columnFOD224cn6Value As Global.System.Data.DataColumn
        
        Private columnFOD225Value As Global.System.Data.DataColumn
        
        Private columnFOD225cn3Value As Global.System.Data.DataColumn
        
        Private columnFOD226Value As Global.System.Data.DataColumn
        
        Private columnFOD226cn3Value As Global.System.Data.DataColumn
        
        Private columnFOD22polyValue As Global.System.Data.DataColumn
        
        Private columnPOLYFODtrValue As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFoodRowChanging As PUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFoodRowChanged As PUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFoodRowDeleting As PUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFoodRowDeleted As PUFA_per_100gFoodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD226Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD226
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD226cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD226cn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD22polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD22poly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFODtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFODtr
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD162ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD162Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD162cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD162cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD163ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD163Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD164ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD164Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD164cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD164cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD16polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD16polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD182ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD182Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD182cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD182cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD183ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD183Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD183cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD183cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD183cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD183cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD184ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD184Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD184cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD184cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD18polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD18polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD202ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD202Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD202cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD202cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD203ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD203Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD203cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD203cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD204ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD204Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD204cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD204cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD205ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD205Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD205cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD205cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD20polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD20polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD215ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD215Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD215cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD215cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD222ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD222Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD222cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD222cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD223cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD223cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD224ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD224Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD224cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD224cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD225ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD225Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD225cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD225cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD226ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD226Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD226cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD226cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOD22polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD22polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFODtrValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFODtrValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PUFA_per_100gFoodRow
            Get
                Return CType(Me.Rows(index),PUFA_per_100gFoodRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPUFA_per_100gFoodRow(ByVal row As PUFA_per_100gFoodRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace

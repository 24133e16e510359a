Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PUFA_per_100gFADataTable
        Inherits Global.System.Data.TypedTableBase(Of PUFA_per_100gFARow)
        
        Private columnFAC163cValue As Global.System.Data.DataColumn
        
        Private columnFAC164Value As Global.System.Data.DataColumn
        
        Private columnFAC182Value As Global.System.Data.DataColumn
        
        Private columnFAC182cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC183Value As Global.System.Data.DataColumn
        
        Private columnFAC183cn3Value As Global.System.Data.DataColumn
        
        Private columnFAC183cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC184Value As Global.System.Data.DataColumn
        
        Private columnFAC184cn3Value As Global.System.Data.DataColumn
        
        Private columnFAC18polyValue As Global.System.Data.DataColumn
        
        Private columnFAC202Value As Global.System.Data.DataColumn
        
        Private columnFAC202cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC203Value As Global.System.Data.DataColumn
        
        Private columnFAC203cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC204Value As Global.System.Data.DataColumn
        
        Private columnFAC204cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC205Value As Global.System.Data.DataColumn
        
        Private columnFAC205cn3Value As Global.System.Data.DataColumn
        
        Private columnFAC20polyValue As Global.System.Data.DataColumn
        
        Private columnFAC215Value As Global.System.Data.DataColumn
        
        Private columnFAC215cn3Value As Global.System.Data.DataColumn
        
        Private columnFAC222Value As Global.System.Data.DataColumn
        
        Private columnFAC222cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC223cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC224Value As Global.System.Data.DataColumn
        
        Private columnFAC224cn6Value As Global.System.Data.DataColumn
        
        Private columnFAC225Value As Global.System.Data.DataColumn
        
        Private columnFAC225cn3Value As Global.System.Data.DataColumn
        
        Private columnFAC226Value As Global.System.Data.DataColumn
        
        Private columnFAC226cn3Value As Global.System.Data.DataColumn
        
        Private columnFAC22polyValue As Global.System.Data.DataColumn
        
        Private columnPOLYFACtrValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC163cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC163cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC164ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC164Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC182ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC182Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC182cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC182cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC183ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC183Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC183cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC183cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC183cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC183cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC184ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC184Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC184cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC184cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC18polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC18polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC202ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC202Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC202cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC202cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC203ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC203Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC203cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC203cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC204ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC204Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC204cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC204cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC205ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC205Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC205cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC205cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC20polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC20polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC215ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC215Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC215cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC215cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC222ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC222Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC222cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC222cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC223cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC223cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC224ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC224Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC224cn6ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC224cn6Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC225ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC225Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC225cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC225cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC226ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC226Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC226cn3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC226cn3Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC22polyValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC22polyValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFACtrValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFACtrValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PUFA_per_100gFARow
            Get
                Return CType(Me.Rows(index),PUFA_per_100gFARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFARowChanging As PUFA_per_100gFARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFARowChanged As PUFA_per_100gFARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFARowDeleting As PUFA_per_100gFARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PUFA_per_100gFARowDeleted As PUFA_per_100gFARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPUFA_per_100gFARow(ByVal row As PUFA_per_100gFARow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace

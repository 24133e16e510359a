Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MUFA_per_100FADataTable
        Inherits Global.System.Data.TypedTableBase(Of MUFA_per_100FARow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFoodId As Global.System.Data.DataColumn
        
        Private columnFoodCode As Global.System.Data.DataColumn
        
        Private columnFAC101 As Global.System.Data.DataColumn
        
        Private columnFAC101c As Global.System.Data.DataColumn
        
        Private columnFAC121 As Global.System.Data.DataColumn
        
        Private columnFAC121c As Global.System.Data.DataColumn
        
        Private columnFAC141 As Global.System.Data.DataColumn
        
        Private columnFAC141c As Global.System.Data.DataColumn
        
        Private columnFAC151 As Global.System.Data.DataColumn
        
        Private columnFAC151c As Global.System.Data.DataColumn
        
        Private columnFAC161 As Global.System.Data.DataColumn
        
        Private columnFAC161c As Global.System.Data.DataColumn
        
        Private columnFAC171 As Global.System.Data.DataColumn
        
        Private columnFAC171c As Global.System.Data.DataColumn
        
        Private columnFAC181 As Global.System.Data.DataColumn
        
        Private columnFAC181c As Global.System.Data.DataColumn
        
        Private columnFAC181n7 As Global.System.Data.DataColumn
        
        Private columnFAC181n9 As Global.System.Data.DataColumn
        
        Private columnFAC201 As Global.System.Data.DataColumn
        
        Private columnFAC201c As Global.System.Data.DataColumn
        
        Private columnFAC221 As Global.System.Data.DataColumn
        
        Private columnFAC221c As Global.System.Data.DataColumn
        
        Private columnFAC221n11 As Global.System.Data.DataColumn
        
        Private columnFAC221n9 As Global.System.Data.DataColumn
        
        Private columnFAC241 As Global.System.Data.DataColumn
        
        Private columnFAC241c As Global.System.Data.DataColumn
        
        Private columnMONOFACtr As Global.System.Data.DataColumn
        
        Private columnUserEntered As Global.System.Data.DataColumn
        
        Private columnFAC101Value As Global.System.Data.DataColumn
        
        Private columnFAC101cValue As Global.System.Data.DataColumn
        
        Private columnFAC121Value As Global.System.Data.DataColumn
        
        Private columnFAC121cValue As Global.System.Data.DataColumn
        
        Private columnFAC141Value As Global.System.Data.DataColumn
        
        Private columnFAC141cValue As Global.System.Data.DataColumn
        
        Private columnFAC151Value As Global.System.Data.DataColumn
        
        Private columnFAC151cValue As Global.System.Data.DataColumn
        
        Private columnFAC161Value As Global.System.Data.DataColumn
        
        Private columnFAC161cValue As Global.System.Data.DataColumn
        
        Private columnFAC171Value As Global.System.Data.DataColumn
        
        Private columnFAC171cValue As Global.System.Data.DataColumn
        
        Private columnFAC181Value As Global.System.Data.DataColumn
        
        Private columnFAC181cValue As Global.System.Data.DataColumn
        
        Private columnFAC181n7Value As Global.System.Data.DataColumn
        
        Private columnFAC181n9Value As Global.System.Data.DataColumn
        
        Private columnFAC201Value As Global.System.Data.DataColumn
        
        Private columnFAC201cValue As Global.System.Data.DataColumn
        
        Private columnFAC221Value As Global.System.Data.DataColumn
        
        Private columnFAC221cValue As Global.System.Data.DataColumn
        
        Private columnFAC221n11Value As Global.System.Data.DataColumn
        
        Private columnFAC221n9Value As Global.System.Data.DataColumn
        
        Private columnFAC241Value As Global.System.Data.DataColumn
        
        Private columnFAC241cValue As Global.System.Data.DataColumn
        
        Private columnMONOFACtrValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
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
        Public ReadOnly Property FAC101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC101
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC101cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC101c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC121Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC121
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC121cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC121c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC141Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC141
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC141cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC141c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC151Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC151
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC151cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC151c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC161Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC161
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC161cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC161c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC171Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC171
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC171cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC171c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181n7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181n7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181n9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181n9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC201
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC201cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC201c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221n11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221n11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221n9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221n9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC241Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC241
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC241cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC241c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFACtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFACtr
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
        Public ReadOnly Property FAC101ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC101Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC101cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC101cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC121ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC121Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC121cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC121cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC141ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC141Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC141cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC141cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC151ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC151Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC151cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC151cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC161ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC161Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC161cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC161cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC171ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC171Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC171cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC171cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181n7ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181n7Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC181n9ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC181n9Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC201ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC201Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC201cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC201cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221n11ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221n11Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC221n9ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC221n9Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC241ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC241Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAC241cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC241cValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFACtrValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFACtrValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MUFA_per_100FARow
            Get
                Return CType(Me.Rows(index),MUFA_per_100FARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MUFA_per_100FARowChanging As MUFA_per_100FARowChangeEventHandler
        
    End Class
    
End Class
End Namespace

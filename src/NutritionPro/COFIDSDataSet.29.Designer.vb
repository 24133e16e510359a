Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class MUFA_per_100FARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa121Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC121ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC121ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa121CValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC121cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC121cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa141Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC141ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC141ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa141CValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC141cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC141cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa151Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC151ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC151ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa151CValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC151cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC151cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa161Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC161ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC161ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa161CValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC161cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC161cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa171Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC171ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC171ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa171CValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC171cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC171cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa181Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC181ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC181ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa181CValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC181cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC181cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa181n7Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC181n7ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC181n7ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa181n9Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC181n9ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC181n9ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mufa201Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC201ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Error no puede ser dbnull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC201ValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

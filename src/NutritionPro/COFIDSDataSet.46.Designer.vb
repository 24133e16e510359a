Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class PUFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty183n6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD183cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD183cn6' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD183cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty184() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD184Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD184' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD184Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty184n3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD184cn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD184cn3' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD184cn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PolyUnsaturated18() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD18polyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD18poly' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD18polyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty202() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD202' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD202Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty202n6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD202cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD202cn6' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD202cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty203() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD203Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD203' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD203Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty203n6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD203cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD203cn6' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD203cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty204() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD204Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD204' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD204Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty204n6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD204cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD204cn6' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD204cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty205() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD205Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD205' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD205Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty205n3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD205cn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD205cn3' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD205cn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PolyUnsaturated20() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD20polyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD20poly' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD20polyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty215() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD215Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD215' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD215Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fatty215n3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD215cn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD215cn3' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD215cn3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class SFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue120 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD120Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD120' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue120Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD120xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD120xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD120xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue130 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD130Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD130' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD130Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue130Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD130xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD130xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD130xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue140 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD140Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD140' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD140Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue140Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD140xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD140xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD140xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue150 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD150Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD150' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue150Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD150xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD150xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD150xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue160 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD160Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD160' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD160Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue160Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD160xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD160xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD160xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue170 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD170Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD170' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD170Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue170Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD170xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD170xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD170xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue180 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD180Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD180' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue180Xb As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD180xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD180xb' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD180xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SfaValue190 As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD190Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD190' in table 'SFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD190Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

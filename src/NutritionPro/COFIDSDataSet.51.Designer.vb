Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SFA_per_100gFARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac200xbText() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC200xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC200xb' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC200xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac220Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC220Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC220' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC220Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac220xbText() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC220xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC220xb' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC220xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac240Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC240Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC240' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC240Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac240xbText() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC240xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC240xb' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC240xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac250xbText() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC250xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC250xb' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC250xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserEntered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.UserEnteredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserEntered' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.UserEnteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac40Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC40ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC40Value' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC40ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac100Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC100ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC100Value' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC100ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac60Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC60ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC60Value' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC60ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac80Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC80ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC80Value' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC80ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac110xbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC110xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC110xbValue' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC110xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac120Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC120ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC120Value' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC120ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac120xbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC120xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC120xbValue' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC120xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac130xbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC130xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAC130xbValue' in table 'SFA_per_100gFA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC130xbValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

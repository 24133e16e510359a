Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class SFA_per_100gFARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon14Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC140ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC140ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon14XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC140xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC140xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon15Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC150ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC150ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon15XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC150xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC150xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon16Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC160ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC160ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon16XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC160xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC160xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon17Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC170ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC170ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon17XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC170xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC170xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon18Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC180ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC180ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon18XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC180xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC180xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon20Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC200ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC200ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon20XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC200xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC200xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon22Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC220ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC220ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon22XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC220xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC220xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbon24Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC240ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile accedere al valore a causa dell'elevato valore DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC240ValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

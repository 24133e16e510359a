Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod130Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD130ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD130003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD130ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod130XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD130xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD130003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD130xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod140Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD140ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD140003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD140ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod140XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD140xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD140003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD140xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod150Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD150ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD150003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD150ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod150XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD150xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD150003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD150xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod160Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD160ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD160003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD160ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod160XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD160xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD160003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD160xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod170Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD170ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD170003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD170ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod170XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD170xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD170003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD170xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod180Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD180ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD180003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD180ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod180XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD180xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD180003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD180xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod190Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD190ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD190003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD190ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod200Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD200ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD200003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD200ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod200XbValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD200xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.My.Resources.Resources.Types_FOD200003, e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD200xbValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

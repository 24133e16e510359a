Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class SFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod200Text As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD200 in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod200Note As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD200xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD200xb in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD200xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod220Text As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD220Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD220 in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD220Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod220Note As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD220xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD220xb in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD220xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod240Text As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD240Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD240 in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD240Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod240Note As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD240xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD240xb in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD240xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod250Note As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD250xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD250xb in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD250xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsUserEntered As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.UserEnteredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column UserEntered in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.UserEnteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod40Value As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD40ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD40Value in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD40ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod100Value As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD100ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD100Value in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD100ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod60Value As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD60ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD60Value in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD60ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod80Value As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD80ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD80Value in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD80ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod110NoteValue As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD110xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD110xbValue in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD110xbValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod120Value As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD120ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD120Value in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD120ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod120NoteValue As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFood.FOD120xbValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FOD120xbValue in table SFA_per_100gFood is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFood.FOD120xbValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

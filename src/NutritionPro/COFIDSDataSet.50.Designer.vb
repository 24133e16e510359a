Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class SFA_per_100gFARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid100() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid110() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC110xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC110xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid120() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC120Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid120Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC120xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC120xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid130Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC130xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC130xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid140() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC140Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC140Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid140Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC140xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC140xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid150() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC150Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid150Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC150xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC150xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid160() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC160Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC160Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid160Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC160xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC160xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid170() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC170Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC170Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid170Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC170xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC170xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid180() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC180Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid180Alt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC180xbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC180xbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid200() As String
            Get
                Try 
                    Return CType(Me(Me.tableSFA_per_100gFA.FAC200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("", e)
                End Try
            End Get
            Set
                Me(Me.tableSFA_per_100gFA.FAC200Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

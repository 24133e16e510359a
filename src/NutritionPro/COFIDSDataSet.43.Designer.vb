Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class PUFA_per_100gFARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid163c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC163cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC16:3cValue in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC163cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid164() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC164ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC16:4Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC164ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid182() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC182ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:2Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC182ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid182Cn6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC182cn6ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:2c_n6Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC182cn6ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid183() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC183ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:3Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC183ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid183Cn3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC183cn3ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:3c_n3Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC183cn3ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid183Cn6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC183cn6ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:3c_n6Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC183cn6ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid184() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC184ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:4Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC184ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid184Cn3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC184cn3ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:4c_n3Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC184cn3ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid18Poly() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC18polyValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC18:polyValue in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC18polyValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid202() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC202ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC20:2Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC202ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid202Cn6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC202cn6ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC20:2_n6Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC202cn6ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid203() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC203ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC20:3Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC203ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid203Cn6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC203cn6ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC20:3_n6Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC203cn6ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FattyAcid204() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC204ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC20:4Value in table PUFA_per_100gFA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC204ValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PUFA_per_100gFARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFAC226ValueNull()
            Me(Me.tablePUFA_per_100gFA.FAC226ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFAC226cn3ValueNull() As Boolean
            Return Me.IsNull(Me.tablePUFA_per_100gFA.FAC226cn3ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFAC226cn3ValueNull()
            Me(Me.tablePUFA_per_100gFA.FAC226cn3ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFAC22polyValueNull() As Boolean
            Return Me.IsNull(Me.tablePUFA_per_100gFA.FAC22polyValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFAC22polyValueNull()
            Me(Me.tablePUFA_per_100gFA.FAC22polyValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOLYFACtrValueNull() As Boolean
            Return Me.IsNull(Me.tablePUFA_per_100gFA.POLYFACtrValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOLYFACtrValueNull()
            Me(Me.tablePUFA_per_100gFA.POLYFACtrValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PUFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        Private tablePUFA_per_100gFood As PUFA_per_100gFoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePUFA_per_100gFood = CType(Me.Table,PUFA_per_100gFoodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablePUFA_per_100gFood.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FoodIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoodId' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FoodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FoodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoodCode' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FoodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD162() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD162Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD162' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD162Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD162c() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD162cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD162c' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD162cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD163() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD163Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD163' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD163Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD164() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD164Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD164' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD164Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD164c() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD164cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD164c' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD164cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD16poly() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD16polyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD16poly' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD16polyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD182() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD182Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD182' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD182Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD182cn6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD182cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD182cn6' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD182cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD183() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD183Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD183' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD183Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOD183cn3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFood.FOD183cn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOD183cn3' in table 'PUFA_per_100gFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFood.FOD183cn3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class MUFA_per_100FARow
        Inherits Global.System.Data.DataRow
        
        Private tableMUFA_per_100FA As MUFA_per_100FADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMUFA_per_100FA = CType(Me.Table,MUFA_per_100FADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableMUFA_per_100FA.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FoodIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FoodId, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FoodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FoodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FoodCode, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FoodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac101() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC101Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC101, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC101Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac101Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC101cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC101c, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC101cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac121() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC121Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC121, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC121Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac121Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC121cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC121c, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC121cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac141() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC141Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC141, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC141Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac141Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC141cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC141c, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC141cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac151() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC151Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC151, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC151Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac151Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC151cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC151c, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC151cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac161() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC161Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC161, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC161Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac161Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC161cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC161c, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC161cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac171() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC171Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC171, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC171Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac171Marker() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC171cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC171c, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC171cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac181() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC181Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Impossibile ottenere il valore della colonna FAC181, poiché DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC181Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MUFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181cText() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18:1c Oleic' nella tabella 'MUFA_per_100gFood' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181n7Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181n7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18:1n7 Vaccenic c11' nella tabella 'MUFA_per_100gFood'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181n7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181n9Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181n9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18:1n9 Elaidic' nella tabella 'MUFA_per_100gFood' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181n9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod201Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD201Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '20:1' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD201Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod201cText() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD201cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '20:1c Gadoleic' nella tabella 'MUFA_per_100gFood' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD201cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod221Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD221Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '22:1' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD221Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod221cText() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD221cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '22:1c' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD221cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod221n11Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD221n11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '22:1n11' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD221n11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod221n9Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD221n9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '22:1n9' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD221n9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod241Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD241Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '24:1' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD241Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod241cText() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD241cColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '24:1c' nella tabella 'MUFA_per_100gFood' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD241cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonoFodtrText() As String
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.MONOFODtrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MONOFODtr' nella tabella 'MUFA_per_100gFood' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.MONOFODtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserEntered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.UserEnteredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OngoingAdditionsDeletions' nella tabella 'MUFA_per_100g"& _ 
                            "Food' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.UserEnteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod101Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD101ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '10:1 Value' nella tabella 'MUFA_per_100gFood' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD101ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod101cAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD101cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '10:1c Value' nella tabella 'MUFA_per_100gFood' è DBNul"& _
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD101cValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

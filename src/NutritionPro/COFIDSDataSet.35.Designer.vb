Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class MUFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod121Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD121ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD121Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD121ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod121cValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD121cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD121cValue'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD121cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod141Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD141ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD141Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD141ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod141cValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD141cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD141cValue'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD141cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod151Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD151ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD151Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD151ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod151cValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD151cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD151cValue'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD151cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod161Value2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD161ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD161Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD161ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod161cValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD161cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD161cValue'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD161cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod171Value2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD171ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD171Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD171ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod171cValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD171cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD171cValue'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD171cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181Value2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD181Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181cValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD181cValue'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181n7Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181n7ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD181n7Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181n7ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod181n9Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD181n9ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD181n9Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD181n9ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fod201Value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100gFood.FOD201ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Fehler beim Auswerten des Werts der Spalte 'FOD201Value'.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100gFood.FOD201ValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

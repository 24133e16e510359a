Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PUFA_per_100gFARow
        Inherits Global.System.Data.DataRow
        
        Private tablePUFA_per_100gFA As PUFA_per_100gFADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinoleicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC182Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:2““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC182Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinoleicAcidN6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC182cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:2cn-6““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC182cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinolenicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC183Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:3““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC183Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinolenicAcidN3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC183cn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:3cn-3““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC183cn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinolenicAcidN6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC183cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:3cn-6““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC183cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StearidonicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC184Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:4““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC184Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StearidonicAcidN3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC184cn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:4cn-3““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC184cn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PolyunsaturatedC18() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC18polyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC18:Poly““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC18polyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EicosadienoicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC202Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:2““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC202Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EicosadienoicAcidN6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC202cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:2cn-6““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC202cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EicosatrienoicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC203Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:3““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC203Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EicosatrienoicAcidN6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC203cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:3cn-6““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC203cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArachidonicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC204Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:4““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC204Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArachidonicAcidN6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC204cn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:4cn-6““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC204cn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EicosapentaenoicAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePUFA_per_100gFA.FAC205Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Die Abfrage gab für den Wert in der Spalte „FAC20:5““ den Wert NULL zurück.", e)
                End Try
            End Get
            Set
                Me(Me.tablePUFA_per_100gFA.FAC205Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

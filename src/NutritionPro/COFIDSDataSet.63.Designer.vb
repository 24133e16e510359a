Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class meatRow
        Inherits Global.System.Data.DataRow
        
        Private tablemeat As meatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cholesterol() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.cholColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chol' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.cholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Potassium() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Calcium() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.CAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CA' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.CAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Magnesium() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.MGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mg' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.MGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phosphorus() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iron() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.FEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fe' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.FEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Copper() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.CUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cu' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.CUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zinc() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.ZNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zn' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.ZNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Chloride() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.CLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cl' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.CLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Manganese() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.MNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mn' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.MNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Selenium() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.SEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Se' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.SEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iodine() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.IColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'I' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Retinol() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.RETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RET' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.RETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CarotenoidEquivalents() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.CAREQUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAREQU' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.CAREQUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VitaminD() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.VITDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VITD' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.VITDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VitaminE() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.VITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VITE' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.VITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Thiamin() As String
            Get
                Try 
                    Return CType(Me(Me.tablemeat.THIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'THIA' in table 'meat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemeat.THIAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

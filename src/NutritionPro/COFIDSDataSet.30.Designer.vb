Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class MUFA_per_100FARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac201c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC201cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC201cValue in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC201cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac2212() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC221ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC221Value in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC221ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac221c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC221cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC221cValue in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC221cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac221n112() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC221n11ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC221n11Value in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC221n11ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac221n92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC221n9ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC221n9Value in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC221n9ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac2412() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC241ValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC241Value in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC241ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac241c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.FAC241cValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FAC241cValue in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.FAC241cValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MonoFacTr2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMUFA_per_100FA.MONOFACtrValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column MONOFACtrValue in table MUFA_per_100FA is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMUFA_per_100FA.MONOFACtrValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodRow() As FoodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tableMUFA_per_100FA_tableFood")),FoodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tableMUFA_per_100FA_tableFood"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFoodIdNull() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FoodIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFoodIdNull()
            Me(Me.tableMUFA_per_100FA.FoodIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFoodCodeNull() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FoodCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFoodCodeNull()
            Me(Me.tableMUFA_per_100FA.FoodCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac101Null() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC101Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac101Null()
            Me(Me.tableMUFA_per_100FA.FAC101Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac101cNull() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC101cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac101cNull()
            Me(Me.tableMUFA_per_100FA.FAC101cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac121Null() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC121Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac121Null()
            Me(Me.tableMUFA_per_100FA.FAC121Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac121cNull() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC121cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac121cNull()
            Me(Me.tableMUFA_per_100FA.FAC121cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac141Null() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC141Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac141Null()
            Me(Me.tableMUFA_per_100FA.FAC141Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac141cNull() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC141cColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac141cNull()
            Me(Me.tableMUFA_per_100FA.FAC141cColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac151Null() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC151Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac151Null()
            Me(Me.tableMUFA_per_100FA.FAC151Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac151cNull() As Boolean
            Return Me.IsNull(Me.tableMUFA_per_100FA.FAC151cColumn)
        End Function
        
    End Class
    
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProximatesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableProximates.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableProximates.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProximates.FoodIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"yPP[v["& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.FoodIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FoodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.FoodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"yPP[|P[Z"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.FoodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Water() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.WATERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"h~kzm"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.WATERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalNitrogen() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.TOTNITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"kpkqvk"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.TOTNITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Protein() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.PROTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"ompk"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.PROTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fat() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.FATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"y~k"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.FATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carbohydrate() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.CHOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"|wp"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.CHOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kcals() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.KCALSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"t|~sl"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.KCALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.KJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"tu"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.KJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Starch() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.STARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"lk~m"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.STARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oligosaccharides() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.OLIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"psvxp"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.OLIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalSugars() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.TOTSUGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"kpkljx"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.TOTSUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Glucose() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.GLUCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"xsj|"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.GLUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Galactose() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.GALACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"x~s~|k"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.GALACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fructose() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.FRUCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"ymj|k"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.FRUCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sucrose() As String
            Get
                Try 
                    Return CType(Me(Me.tableProximates.SUCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("kWZ"& Global.Microsoft.VisualBasic.ChrW(31) &"I^SJZ"& Global.Microsoft.VisualBasic.ChrW(31) &"YPM"& Global.Microsoft.VisualBasic.ChrW(31) &"\PSJRQ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"lj|m"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VQ"& Global.Microsoft.VisualBasic.ChrW(31) &"K^]SZ"& Global.Microsoft.VisualBasic.ChrW(31) & Global.Microsoft.VisualBasic.ChrW(24) &"oMPGVR^KZL"& Global.Microsoft.VisualBasic.ChrW(24) & Global.Microsoft.VisualBasic.ChrW(31) &"VL"& Global.Microsoft.VisualBasic.ChrW(31) &"{}qJSS"& Global.Microsoft.VisualBasic.ChrW(17), e)
                End Try
            End Get
            Set
                Me(Me.tableProximates.SUCRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace

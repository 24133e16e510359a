Option Strict Off
Option Explicit On

Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PhytosterolsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PhytosterolsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PhytosterolsRowDeleting As PhytosterolsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PhytosterolsRowDeleted As PhytosterolsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PhytosterolsRowDeleted(Me, New PhytosterolsRowChangeEvent(CType(e.Row,PhytosterolsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PhytosterolsRowDeleting(Me, New PhytosterolsRowChangeEvent(CType(e.Row,PhytosterolsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePhytosterolsRow(ByVal row As PhytosterolsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProximatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProximatesRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFoodId As Global.System.Data.DataColumn
        
        Private columnFoodCode As Global.System.Data.DataColumn
        
        Private columnWATER As Global.System.Data.DataColumn
        
        Private columnTOTNIT As Global.System.Data.DataColumn
        
        Private columnPROT As Global.System.Data.DataColumn
        
        Private columnFAT As Global.System.Data.DataColumn
        
        Private columnCHO As Global.System.Data.DataColumn
        
        Private columnKCALS As Global.System.Data.DataColumn
        
        Private columnKJ As Global.System.Data.DataColumn
        
        Private columnSTAR As Global.System.Data.DataColumn
        
        Private columnOLIGO As Global.System.Data.DataColumn
        
        Private columnTOTSUG As Global.System.Data.DataColumn
        
        Private columnGLUC As Global.System.Data.DataColumn
        
        Private columnGALACT As Global.System.Data.DataColumn
        
        Private columnFRUCT As Global.System.Data.DataColumn
        
        Private columnSUCR As Global.System.Data.DataColumn
        
        Private columnMALT As Global.System.Data.DataColumn
        
        Private columnLACT As Global.System.Data.DataColumn
        
        Private columnALCO As Global.System.Data.DataColumn
        
        Private columnENGFIB As Global.System.Data.DataColumn
        
        Private columnAOACFIB As Global.System.Data.DataColumn
        
        Private columnSATFAC As Global.System.Data.DataColumn
        
        Private columnSATFOD As Global.System.Data.DataColumn
        
        Private columnTOTn3PFAC As Global.System.Data.DataColumn
        
        Private columnTOTn6PFAC As Global.System.Data.DataColumn
        
        Private columnTOTn6PFOD As Global.System.Data.DataColumn
        
        Private columnTOTn3PFOD As Global.System.Data.DataColumn
        
        Private columnMONOFACc As Global.System.Data.DataColumn
        
        Private columnMONOFODc As Global.System.Data.DataColumn
        
        Private columnMONOFAC As Global.System.Data.DataColumn
        
        Private columnMONOFOD As Global.System.Data.DataColumn
        
        Private columnPOLYFAC As Global.System.Data.DataColumn
        
        Private columnPOLYFACc As Global.System.Data.DataColumn
        
        Private columnPOLYFODc As Global.System.Data.DataColumn
        
        Private columnPOLYFOD As Global.System.Data.DataColumn
        
        Private columnSATFACx6 As Global.System.Data.DataColumn
        
        Private columnSATFODx6 As Global.System.Data.DataColumn
        
        Private columnFACTRANS As Global.System.Data.DataColumn
        
        Private columnTOTBRFAC As Global.System.Data.DataColumn
        
        Private columnTOTBRFOD As Global.System.Data.DataColumn
        
        Private columnFODTRANS As Global.System.Data.DataColumn
        
        Private columnCHOL As Global.System.Data.DataColumn
        
        Private columnUserEntered As Global.System.Data.DataColumn
        
        Private columnWATERValue As Global.System.Data.DataColumn
        
        Private columnTOTNITValue As Global.System.Data.DataColumn
        
        Private columnPROTValue As Global.System.Data.DataColumn
        
        Private columnFATValue As Global.System.Data.DataColumn
        
        Private columnCHOValue As Global.System.Data.DataColumn
        
        Private columnKCALSValue As Global.System.Data.DataColumn
        
        Private columnKJValue As Global.System.Data.DataColumn
        
        Private columnSTARValue As Global.System.Data.DataColumn
        
        Private columnOLIGOValue As Global.System.Data.DataColumn
        
        Private columnTOTSUGValue As Global.System.Data.DataColumn
        
        Private columnGLUCValue As Global.System.Data.DataColumn
        
        Private columnGALACTValue As Global.System.Data.DataColumn
        
        Private columnFRUCTValue As Global.System.Data.DataColumn
        
        Private columnSUCRValue As Global.System.Data.DataColumn
        
        Private columnMALTValue As Global.System.Data.DataColumn
        
        Private columnLACTValue As Global.System.Data.DataColumn
        
        Private columnALCOValue As Global.System.Data.DataColumn
        
        Private columnENGFIBValue As Global.System.Data.DataColumn
        
        Private columnAOACFIBValue As Global.System.Data.DataColumn
        
        Private columnSATFACValue As Global.System.Data.DataColumn
        
        Private columnSATFODValue As Global.System.Data.DataColumn
        
        Private columnTOTn3PFACValue As Global.System.Data.DataColumn
        
        Private columnTOTn6PFACValue As Global.System.Data.DataColumn
        
        Private columnTOTn6PFODValue As Global.System.Data.DataColumn
        
        Private columnTOTn3PFODValue As Global.System.Data.DataColumn
        
        Private columnMONOFACcValue As Global.System.Data.DataColumn
        
        Private columnMONOFODcValue As Global.System.Data.DataColumn
        
        Private columnMONOFACValue As Global.System.Data.DataColumn
        
        Private columnMONOFODValue As Global.System.Data.DataColumn
        
        Private columnPOLYFACValue As Global.System.Data.DataColumn
        
        Private columnPOLYFACcValue As Global.System.Data.DataColumn
        
        Private columnPOLYFODcValue As Global.System.Data.DataColumn
        
        Private columnPOLYFODValue As Global.System.Data.DataColumn
        
        Private columnSATFACx6Value As Global.System.Data.DataColumn
        
        Private columnSATFODx6Value As Global.System.Data.DataColumn
        
        Private columnFACTRANSValue As Global.System.Data.DataColumn
        
        Private columnTOTBRFACValue As Global.System.Data.DataColumn
        
        Private columnTOTBRFODValue As Global.System.Data.DataColumn
        
        Private columnFODTRANSValue As Global.System.Data.DataColumn
        
        Private columnCHOLValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Proximates"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WATERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWATER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTNITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTNIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KCALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKCALS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OLIGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOLIGO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTSUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTSUG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GLUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLUC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GALACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGALACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FRUCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRUCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MALTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMALT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALCO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENGFIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENGFIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AOACFIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAOACFIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SATFACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SATFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTn3PFACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTn3PFAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTn6PFACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTn6PFAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTn6PFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTn6PFOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTn3PFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTn3PFOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFACcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFACc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFODcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFODc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONOFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFACcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFACc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFODcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFODc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POLYFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SATFACx6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFACx6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SATFODx6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFODx6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FACTRANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTRANS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTBRFACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTBRFAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTBRFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTBRFOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FODTRANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFODTRANS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProximatesRowChanging As ProximatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProximatesRowChanged As ProximatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProximatesRowDeleting As ProximatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProximatesRowDeleted As ProximatesRowChangeEventHandler
        
    End Class
    
End Class
End Namespace

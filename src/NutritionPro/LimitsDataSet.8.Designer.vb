Namespace NutritionPro
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LimitsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LimitsDataSet
    Inherits Global.System.Data.DataSet

    Private tableRDA_1_to_3 As RDA_1_to_3DataTable

    Private tableRDA_11_to_14 As RDA_11_to_14DataTable

    Private tableRDA_15_to_18 As RDA_15_to_18DataTable

    Private tableRDA_19_to_50 As RDA_19_to_50DataTable

    Private tableRDA_50_plus As RDA_50_plusDataTable

    Private tableRDA_7_to_10 As RDA_7_to_10DataTable

    Private tableRDA_Vitamins_Minerals As RDA_Vitamins_MineralsDataTable

    Private tableTraffic_Light_Limits As Traffic_Light_LimitsDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_1_to_3() As RDA_1_to_3DataTable
        Get
            Return Me.tableRDA_1_to_3
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_11_to_14() As RDA_11_to_14DataTable
        Get
            Return Me.tableRDA_11_to_14
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_15_to_18() As RDA_15_to_18DataTable
        Get
            Return Me.tableRDA_15_to_18
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_19_to_50() As RDA_19_to_50DataTable
        Get
            Return Me.tableRDA_19_to_50
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_50_plus() As RDA_50_plusDataTable
        Get
            Return Me.tableRDA_50_plus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_7_to_10() As RDA_7_to_10DataTable
        Get
            Return Me.tableRDA_7_to_10
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDA_Vitamins_Minerals() As RDA_Vitamins_MineralsDataTable
        Get
            Return Me.tableRDA_Vitamins_Minerals
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Traffic_Light_Limits() As Traffic_Light_LimitsDataTable
        Get
            Return Me.tableTraffic_Light_Limits
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As LimitsDataSet = CType(MyBase.Clone,LimitsDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RDA_1_to_3")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_1_to_3DataTable(ds.Tables("RDA_1_to_3")))
            End If
            If (Not (ds.Tables("RDA_11_to_14")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_11_to_14DataTable(ds.Tables("RDA_11_to_14")))
            End If
            If (Not (ds.Tables("")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_15_to_18DataTable(ds.Tables("")))
            End If
            If (Not (ds.Tables("RDA_19_to_50")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_19_to_50DataTable(ds.Tables("RDA_19_to_50")))
            End If
            If (Not (ds.Tables("RDA_50_plus")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_50_plusDataTable(ds.Tables("RDA_50_plus")))
            End If
            If (Not (ds.Tables("RDA_7_to_10")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_7_to_10DataTable(ds.Tables("RDA_7_to_10")))
            End If
            If (Not (ds.Tables("RDA_Vitamins_Minerals")) Is Nothing) Then
                MyBase.Tables.Add(New RDA_Vitamins_MineralsDataTable(ds.Tables("RDA_Vitamins_Minerals")))
            End If
            If (Not (ds.Tables("Traffic_Light_Limits")) Is Nothing) Then
                MyBase.Tables.Add(New Traffic_Light_LimitsDataTable(ds.Tables("Traffic_Light_Limits")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRDA_1_to_3 = CType(MyBase.Tables("RDA_1_to_3"),RDA_1_to_3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_1_to_3) Is Nothing) Then
                Me.tableRDA_1_to_3.InitVars
            End If
        End If
        Me.tableRDA_11_to_14 = CType(MyBase.Tables("RDA_11_to_14"),RDA_11_to_14DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_11_to_14) Is Nothing) Then
                Me.tableRDA_11_to_14.InitVars
            End If
        End If
        Me.tableRDA_15_to_18 = CType(MyBase.Tables(""),RDA_15_to_18DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_15_to_18) Is Nothing) Then
                Me.tableRDA_15_to_18.InitVars
            End If
        End If
        Me.tableRDA_19_to_50 = CType(MyBase.Tables("RDA_19_to_50"),RDA_19_to_50DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_19_to_50) Is Nothing) Then
                Me.tableRDA_19_to_50.InitVars
            End If
        End If
        Me.tableRDA_50_plus = CType(MyBase.Tables("RDA_50_plus"),RDA_50_plusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_50_plus) Is Nothing) Then
                Me.tableRDA_50_plus.InitVars
            End If
        End If
        Me.tableRDA_7_to_10 = CType(MyBase.Tables("RDA_7_to_10"),RDA_7_to_10DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_7_to_10) Is Nothing) Then
                Me.tableRDA_7_to_10.InitVars
            End If
        End If
        Me.tableRDA_Vitamins_Minerals = CType(MyBase.Tables("RDA_Vitamins_Minerals"),RDA_Vitamins_MineralsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDA_Vitamins_Minerals) Is Nothing) Then
                Me.tableRDA_Vitamins_Minerals.InitVars
            End If
        End If
        Me.tableTraffic_Light_Limits = CType(MyBase.Tables("Traffic_Light_Limits"),Traffic_Light_LimitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraffic_Light_Limits) Is Nothing) Then
                Me.tableTraffic_Light_Limits.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "LimitsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LimitsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRDA_1_to_3 = New RDA_1_to_3DataTable()
        MyBase.Tables.Add(Me.tableRDA_1_to_3)
        Me.tableRDA_11_to_14 = New RDA_11_to_14DataTable()
        MyBase.Tables.Add(Me.tableRDA_11_to_14)
        Me.tableRDA_15_to_18 = New RDA_15_to_18DataTable()
        MyBase.Tables.Add(Me.tableRDA_15_to_18)
        Me.tableRDA_19_to_50 = New RDA_19_to_50DataTable()
        MyBase.Tables.Add(Me.tableRDA_19_to_50)
        Me.tableRDA_50_plus = New RDA_50_plusDataTable()
        MyBase.Tables.Add(Me.tableRDA_50_plus)
        Me.tableRDA_7_to_10 = New RDA_7_to_10DataTable()
        MyBase.Tables.Add(Me.tableRDA_7_to_10)
        Me.tableRDA_Vitamins_Minerals = New RDA_Vitamins_MineralsDataTable()
        MyBase.Tables.Add(Me.tableRDA_Vitamins_Minerals)
        Me.tableTraffic_Light_Limits = New Traffic_Light_LimitsDataTable()
        MyBase.Tables.Add(Me.tableTraffic_Light_Limits)
    End Sub

    Private Function ShouldSerializeRDA_1_to_3() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeRDA_11_to_14() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeRDA_15_to_18() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeRDA_19_to_50() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeRDA_50_plus() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeRDA_7_to_10() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeRDA_Vitamins_Minerals() As Boolean
        Return false
    End Function

    Private Function ShouldSerializeTraffic_Light_Limits() As Boolean
        Return false
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As LimitsDataSet = New LimitsDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Dispose
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Dispose
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub RDA_1_to_3RowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_1_to_3RowChangeEvent)

    Public Delegate Sub RDA_11_to_14RowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_11_to_14RowChangeEvent)

    Public Delegate Sub RDA_15_to_18RowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_15_to_18RowChangeEvent)

    Public Delegate Sub RDA_19_to_50RowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_19_to_50RowChangeEvent)

    Public Delegate Sub RDA_50_plusRowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_50_plusRowChangeEvent)

    Public Delegate Sub RDA_7_to_10RowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_7_to_10RowChangeEvent)

    Public Delegate Sub RDA_Vitamins_MineralsRowChangeEventHandler(ByVal sender As Object, ByVal e As RDA_Vitamins_MineralsRowChangeEvent)

    Public Delegate Sub Traffic_Light_LimitsRowChangeEventHandler(ByVal sender As Object, ByVal e As Traffic_Light_LimitsRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class RDA_1_to_3DataTable
        Inherits Global.System.Data.TypedTableBase(Of RDA_1_to_3Row)
        Private columnID As Global.System.Data.DataColumn

        Private columnProtein As Global.System.Data.DataColumn

        Private columnIron As Global.System.Data.DataColumn

        Private columnZinc As Global.System.Data.DataColumn

        Private columnVitaminA As Global.System.Data.DataColumn

        Private columnFolate As Global.System.Data.DataColumn

        Private columnVitaminC As Global.System.Data.DataColumn

        Private columnSalt As Global.System.Data.DataColumn

        Private columnSource As Global.System.Data.DataColumn

        Private columnCalories As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RDA_1_to_3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property

        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property

        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property

        Public ReadOnly Property VitaminAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminA
            End Get
        End Property

        Public ReadOnly Property FolateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolate
            End Get
        End Property

        Public ReadOnly Property VitaminCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminC
            End Get
        End Property

        Public ReadOnly Property SaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalt
            End Get
        End Property

        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property

        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RDA_1_to_3Row
            Get
                Return CType(Me.Rows(index),RDA_1_to_3Row)
            End Get
        End Property

        Public Event RDA_1_to_3RowChanging As RDA_1_to_3RowChangeEventHandler

        Public Event RDA_1_to_3RowChanged As RDA_1_to_3RowChangeEventHandler

        Public Event RDA_1_to_3RowDeleting As RDA_1_to_3RowChangeEventHandler

        Public Event RDA_1_to_3RowDeleted As RDA_1_to_3RowChangeEventHandler

        Public Overloads Sub AddRDA_1_to_3Row(ByVal row As RDA_1_to_3Row)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As RDA_1_to_3Row
            Return CType(Me.Rows.Find(New Object() {ID}),RDA_1_to_3Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDA_1_to_3DataTable = CType(MyBase.Clone,RDA_1_to_3DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDA_1_to_3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnFolate = MyBase.Columns("Folate")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnSalt = MyBase.Columns("Salt")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCalories = MyBase.Columns("Calories")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnProtein = MyBase.Columns.Add("Protein", GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add("Iron", GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add("Zinc", GetType(Decimal))
            Me.columnVitaminA = MyBase.Columns.Add("VitaminA", GetType(Decimal))
            Me.columnFolate = MyBase.Columns.Add("Folate", GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add("VitaminC", GetType(Decimal))
            Me.columnSalt = MyBase.Columns.Add("Salt", GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewRDA_1_to_3Row() As RDA_1_to_3Row
            Return CType(Me.NewRow,RDA_1_to_3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDA_1_to_3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_1_to_3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDA_1_to_3RowChanged(Me, New RDA_1_to_3RowChangeEvent(CType(e.Row,RDA_1_to_3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDA_1_to_3RowChanging(Me, New RDA_1_to_3RowChangeEvent(CType(e.Row,RDA_1_to_3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDA_1_to_3RowDeleted(Me, New RDA_1_to_3RowChangeEvent(CType(e.Row,RDA_1_to_3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDA_1_to_3RowDeleting(Me, New RDA_1_to_3RowChangeEvent(CType(e.Row,RDA_1_to_3Row), e.Action))
        End Sub

        Public Sub RemoveRDA_1_to_3Row(ByVal row As RDA_1_to_3Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RDA_11_to_14DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "RDA_11_to_14"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property

        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property

        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property

        Public ReadOnly Property VitaminAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminA
            End Get
        End Property

        Public ReadOnly Property FolateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolate
            End Get
        End Property

        Public ReadOnly Property VitaminCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminC
            End Get
        End Property

        Public ReadOnly Property SaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalt
            End Get
        End Property

        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property

        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RDA_11_to_14Row
            Get
                Return CType(Me.Rows(index),RDA_11_to_14Row)
            End Get
        End Property

        Public Event RDA_11_to_14RowChanging As RDA_11_to_14RowChangeEventHandler

        Public Event RDA_11_to_14RowChanged As RDA_11_to_14RowChangeEventHandler

        Public Event RDA_11_to_14RowDeleting As RDA_11_to_14RowChangeEventHandler

        Public Event RDA_11_to_14RowDeleted As RDA_11_to_14RowChangeEventHandler

        Public Sub AddRDA_11_to_14Row(ByVal row As RDA_11_to_14Row)
            Me.Rows.Add(row)
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add(Placeholder.DecodeText("v{"), GetType(Integer))
            Me.columnProtein = MyBase.Columns.Add(Placeholder.DecodeText("oMPKZVQ"), GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add(Placeholder.DecodeText("vMPQ"), GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add(Placeholder.DecodeText("eVQ\"), GetType(Decimal))
            Me.columnVitaminA = MyBase.Columns.Add(Placeholder.DecodeText("iVK^RVQ~"), GetType(Decimal))
            Me.columnFolate = MyBase.Columns.Add(Placeholder.DecodeText("yPS^KZ"), GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add(Placeholder.DecodeText("iVK^RVQ|"), GetType(Decimal))
            Me.columnSalt = MyBase.Columns.Add(Placeholder.DecodeText("l^SK"), GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_11_to_14Row)
        End Function
    End Class

    Partial Public Class RDA_15_to_18DataTable
        Public Event RDA_15_to_18RowDeleted As RDA_15_to_18RowChangeEventHandler

        Public Overloads Sub AddRDA_15_to_18Row(ByVal row As RDA_15_to_18Row)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As RDA_15_to_18Row
            Return CType(Me.Rows.Find(New Object() {ID}),RDA_15_to_18Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDA_15_to_18DataTable = CType(MyBase.Clone,RDA_15_to_18DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDA_15_to_18DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnFolate = MyBase.Columns("Folate")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnSalt = MyBase.Columns("Salt")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCalories = MyBase.Columns("Calories")
            Me.columnFCalories = MyBase.Columns("FCalories")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnProtein = MyBase.Columns.Add("Protein", GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add("Iron", GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add("Zinc", GetType(Decimal))
            Me.columnVitaminA = MyBase.Columns.Add("VitaminA", GetType(Decimal))
            Me.columnFolate = MyBase.Columns.Add("Folate", GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add("VitaminC", GetType(Decimal))
            Me.columnSalt = MyBase.Columns.Add("Salt", GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.columnFCalories = MyBase.Columns.Add("FCalories", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewRDA_15_to_18Row() As RDA_15_to_18Row
            Return CType(Me.NewRow,RDA_15_to_18Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDA_15_to_18Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_15_to_18Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDA_15_to_18RowChanged(Me, New RDA_15_to_18RowChangeEvent(CType(e.Row,RDA_15_to_18Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDA_15_to_18RowChanging(Me, New RDA_15_to_18RowChangeEvent(CType(e.Row,RDA_15_to_18Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDA_15_to_18RowDeleted(Me, New RDA_15_to_18RowChangeEvent(CType(e.Row,RDA_15_to_18Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDA_15_to_18RowDeleting(Me, New RDA_15_to_18RowChangeEvent(CType(e.Row,RDA_15_to_18Row), e.Action))
        End Sub

        Public Sub RemoveRDA_15_to_18Row(ByVal row As RDA_15_to_18Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class RDA_19_to_50DataTable
        Inherits Global.System.Data.TypedTableBase(Of RDA_19_to_50Row)
        Private columnID As Global.System.Data.DataColumn

        Private columnProtein As Global.System.Data.DataColumn

        Private columnIron As Global.System.Data.DataColumn

        Private columnZinc As Global.System.Data.DataColumn

        Private columnVitaminA As Global.System.Data.DataColumn

        Private columnFolate As Global.System.Data.DataColumn

        Private columnVitaminC As Global.System.Data.DataColumn

        Private columnSalt As Global.System.Data.DataColumn

        Private columnSource As Global.System.Data.DataColumn

        Private columnCalories As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RDA_19_to_50"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property

        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property

        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property

        Public ReadOnly Property VitaminAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminA
            End Get
        End Property

        Public ReadOnly Property FolateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolate
            End Get
        End Property

        Public ReadOnly Property VitaminCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminC
            End Get
        End Property

        Public ReadOnly Property SaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalt
            End Get
        End Property

        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property

        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RDA_19_to_50Row
            Get
                Return CType(Me.Rows(index),RDA_19_to_50Row)
            End Get
        End Property

        Public Event RDA_19_to_50RowChanging As RDA_19_to_50RowChangeEventHandler

        Public Event RDA_19_to_50RowChanged As RDA_19_to_50RowChangeEventHandler

        Public Event RDA_19_to_50RowDeleting As RDA_19_to_50RowChangeEventHandler

        Public Event RDA_19_to_50RowDeleted As RDA_19_to_50RowChangeEventHandler

        Public Overloads Sub AddRDA_19_to_50Row(ByVal row As RDA_19_to_50Row)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As RDA_19_to_50Row
            Return CType(Me.Rows.Find(New Object() {ID}),RDA_19_to_50Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDA_19_to_50DataTable = CType(MyBase.Clone,RDA_19_to_50DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDA_19_to_50DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnFolate = MyBase.Columns("Folate")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnSalt = MyBase.Columns("Salt")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCalories = MyBase.Columns("Calories")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnProtein = MyBase.Columns.Add("Protein", GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add("Iron", GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add("Zinc", GetType(Decimal))
            Me.columnVitaminA = MyBase.Columns.Add("VitaminA", GetType(Decimal))
            Me.columnFolate = MyBase.Columns.Add("Folate", GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add("VitaminC", GetType(Decimal))
            Me.columnSalt = MyBase.Columns.Add("Salt", GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewRDA_19_to_50Row() As RDA_19_to_50Row
            Return CType(Me.NewRow,RDA_19_to_50Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDA_19_to_50Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_19_to_50Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDA_19_to_50RowChanged(Me, New RDA_19_to_50RowChangeEvent(CType(e.Row,RDA_19_to_50Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDA_19_to_50RowChanging(Me, New RDA_19_to_50RowChangeEvent(CType(e.Row,RDA_19_to_50Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDA_19_to_50RowDeleted(Me, New RDA_19_to_50RowChangeEvent(CType(e.Row,RDA_19_to_50Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDA_19_to_50RowDeleting(Me, New RDA_19_to_50RowChangeEvent(CType(e.Row,RDA_19_to_50Row), e.Action))
        End Sub

        Public Sub RemoveRDA_19_to_50Row(ByVal row As RDA_19_to_50Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class RDA_50_plusDataTable
        Inherits Global.System.Data.TypedTableBase(Of RDA_50_plusRow)
        Private columnID As Global.System.Data.DataColumn

        Private columnProtein As Global.System.Data.DataColumn

        Private columnIron As Global.System.Data.DataColumn

        Private columnZinc As Global.System.Data.DataColumn

        Private columnVitaminA As Global.System.Data.DataColumn

        Private columnFolate As Global.System.Data.DataColumn

        Private columnVitaminC As Global.System.Data.DataColumn

        Private columnSalt As Global.System.Data.DataColumn

        Private columnSource As Global.System.Data.DataColumn

        Private columnCalories As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RDA_50_plus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property

        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property

        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property

        Public ReadOnly Property VitaminAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminA
            End Get
        End Property

        Public ReadOnly Property FolateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolate
            End Get
        End Property

        Public ReadOnly Property VitaminCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminC
            End Get
        End Property

        Public ReadOnly Property SaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalt
            End Get
        End Property

        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property

        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RDA_50_plusRow
            Get
                Return CType(Me.Rows(index),RDA_50_plusRow)
            End Get
        End Property

        Public Event RDA_50_plusRowChanging As RDA_50_plusRowChangeEventHandler

        Public Event RDA_50_plusRowChanged As RDA_50_plusRowChangeEventHandler

        Public Event RDA_50_plusRowDeleting As RDA_50_plusRowChangeEventHandler

        Public Event RDA_50_plusRowDeleted As RDA_50_plusRowChangeEventHandler

        Public Overloads Sub AddRDA_50_plusRow(ByVal row As RDA_50_plusRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As RDA_50_plusRow
            Return CType(Me.Rows.Find(New Object() {ID}),RDA_50_plusRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDA_50_plusDataTable = CType(MyBase.Clone,RDA_50_plusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDA_50_plusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnFolate = MyBase.Columns("Folate")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnSalt = MyBase.Columns("Salt")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCalories = MyBase.Columns("Calories")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnProtein = MyBase.Columns.Add("Protein", GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add("Iron", GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add("Zinc", GetType(Decimal))
            Me.columnVitaminA = MyBase.Columns.Add("VitaminA", GetType(Decimal))
            Me.columnFolate = MyBase.Columns.Add("Folate", GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add("VitaminC", GetType(Decimal))
            Me.columnSalt = MyBase.Columns.Add("Salt", GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewRDA_50_plusRow() As RDA_50_plusRow
            Return CType(Me.NewRow,RDA_50_plusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDA_50_plusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_50_plusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDA_50_plusRowChanged(Me, New RDA_50_plusRowChangeEvent(CType(e.Row,RDA_50_plusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDA_50_plusRowChanging(Me, New RDA_50_plusRowChangeEvent(CType(e.Row,RDA_50_plusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDA_50_plusRowDeleted(Me, New RDA_50_plusRowChangeEvent(CType(e.Row,RDA_50_plusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDA_50_plusRowDeleting(Me, New RDA_50_plusRowChangeEvent(CType(e.Row,RDA_50_plusRow), e.Action))
        End Sub

        Public Sub RemoveRDA_50_plusRow(ByVal row As RDA_50_plusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class RDA_7_to_10DataTable
        Inherits Global.System.Data.TypedTableBase(Of RDA_7_to_10Row)
        Private columnID As Global.System.Data.DataColumn

        Private columnProtein As Global.System.Data.DataColumn

        Private columnIron As Global.System.Data.DataColumn

        Private columnZinc As Global.System.Data.DataColumn

        Private columnVitaminA As Global.System.Data.DataColumn

        Private columnFolate As Global.System.Data.DataColumn

        Private columnVitaminC As Global.System.Data.DataColumn

        Private columnSalt As Global.System.Data.DataColumn

        Private columnSource As Global.System.Data.DataColumn

        Private columnCalories As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RDA_7_to_10"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property ProteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtein
            End Get
        End Property

        Public ReadOnly Property IronColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIron
            End Get
        End Property

        Public ReadOnly Property ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZinc
            End Get
        End Property

        Public ReadOnly Property VitaminAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminA
            End Get
        End Property

        Public ReadOnly Property FolateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolate
            End Get
        End Property

        Public ReadOnly Property VitaminCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVitaminC
            End Get
        End Property

        Public ReadOnly Property SaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalt
            End Get
        End Property

        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property

        Public ReadOnly Property CaloriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalories
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RDA_7_to_10Row
            Get
                Return CType(Me.Rows(index),RDA_7_to_10Row)
            End Get
        End Property

        Public Event RDA_7_to_10RowChanging As RDA_7_to_10RowChangeEventHandler

        Public Event RDA_7_to_10RowChanged As RDA_7_to_10RowChangeEventHandler

        Public Event RDA_7_to_10RowDeleting As RDA_7_to_10RowChangeEventHandler

        Public Event RDA_7_to_10RowDeleted As RDA_7_to_10RowChangeEventHandler

        Public Overloads Sub AddRDA_7_to_10Row(ByVal row As RDA_7_to_10Row)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As RDA_7_to_10Row
            Return CType(Me.Rows.Find(New Object() {ID}),RDA_7_to_10Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDA_7_to_10DataTable = CType(MyBase.Clone,RDA_7_to_10DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDA_7_to_10DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnFolate = MyBase.Columns("Folate")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnSalt = MyBase.Columns("Salt")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCalories = MyBase.Columns("Calories")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnProtein = MyBase.Columns.Add("Protein", GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add("Iron", GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add("Zinc", GetType(Decimal))
            Me.columnVitaminA = MyBase.Columns.Add("VitaminA", GetType(Decimal))
            Me.columnFolate = MyBase.Columns.Add("Folate", GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add("VitaminC", GetType(Decimal))
            Me.columnSalt = MyBase.Columns.Add("Salt", GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewRDA_7_to_10Row() As RDA_7_to_10Row
            Return CType(Me.NewRow,RDA_7_to_10Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDA_7_to_10Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_7_to_10Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDA_7_to_10RowChanged(Me, New RDA_7_to_10RowChangeEvent(CType(e.Row,RDA_7_to_10Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDA_7_to_10RowChanging(Me, New RDA_7_to_10RowChangeEvent(CType(e.Row,RDA_7_to_10Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDA_7_to_10RowDeleted(Me, New RDA_7_to_10RowChangeEvent(CType(e.Row,RDA_7_to_10Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDA_7_to_10RowDeleting(Me, New RDA_7_to_10RowChangeEvent(CType(e.Row,RDA_7_to_10Row), e.Action))
        End Sub

        Public Sub RemoveRDA_7_to_10Row(ByVal row As RDA_7_to_10Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RDA_Vitamins_MineralsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "RDA_Vitamins_Minerals"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnVitaminD = MyBase.Columns("VitaminD")
            Me.columnVitaminE = MyBase.Columns("VitaminE")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnThiamin = MyBase.Columns("Thiamin")
            Me.columnRiboflavin = MyBase.Columns("Riboflavin")
            Me.columnNiacin = MyBase.Columns("Niacin")
            Me.columnVitaminB6 = MyBase.Columns("VitaminB6")
            Me.columnFolacinFolicAcid = MyBase.Columns("FolacinFolicAcid")
            Me.columnVitaminB12 = MyBase.Columns("VitaminB12")
            Me.columnBiotin = MyBase.Columns("Biotin")
            Me.columnPantothenicAcid = MyBase.Columns("PantothenicAcid")
            Me.columnCalcium = MyBase.Columns("Calcium")
            Me.columnPhosphorus = MyBase.Columns("Phosphorus")
            Me.columnIron = MyBase.Columns("Iron")
            Me.columnMagnesium = MyBase.Columns("Magnesium")
            Me.columnZinc = MyBase.Columns("Zinc")
            Me.columnIodine = MyBase.Columns("Iodine")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCalories = MyBase.Columns("Calories")
            Me.columnProtein = MyBase.Columns("Protein")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnVitaminA = MyBase.Columns.Add("VitaminA", GetType(Decimal))
            Me.columnVitaminD = MyBase.Columns.Add("VitaminD", GetType(Decimal))
            Me.columnVitaminE = MyBase.Columns.Add("VitaminE", GetType(Decimal))
            Me.columnVitaminC = MyBase.Columns.Add("VitaminC", GetType(Decimal))
            Me.columnThiamin = MyBase.Columns.Add("Thiamin", GetType(Decimal))
            Me.columnRiboflavin = MyBase.Columns.Add("Riboflavin", GetType(Decimal))
            Me.columnNiacin = MyBase.Columns.Add("Niacin", GetType(Decimal))
            Me.columnVitaminB6 = MyBase.Columns.Add("VitaminB6", GetType(Decimal))
            Me.columnFolacinFolicAcid = MyBase.Columns.Add("FolacinFolicAcid", GetType(Decimal))
            Me.columnVitaminB12 = MyBase.Columns.Add("VitaminB12", GetType(Decimal))
            Me.columnBiotin = MyBase.Columns.Add("Biotin", GetType(Decimal))
            Me.columnPantothenicAcid = MyBase.Columns.Add("PantothenicAcid", GetType(Decimal))
            Me.columnCalcium = MyBase.Columns.Add("Calcium", GetType(Decimal))
            Me.columnPhosphorus = MyBase.Columns.Add("Phosphorus", GetType(Decimal))
            Me.columnIron = MyBase.Columns.Add("Iron", GetType(Decimal))
            Me.columnMagnesium = MyBase.Columns.Add("Magnesium", GetType(Decimal))
            Me.columnZinc = MyBase.Columns.Add("Zinc", GetType(Decimal))
            Me.columnIodine = MyBase.Columns.Add("Iodine", GetType(Decimal))
            Me.columnSource = MyBase.Columns.Add("Source", GetType(String))
            Me.columnCalories = MyBase.Columns.Add("Calories", GetType(Decimal))
            Me.columnProtein = MyBase.Columns.Add("Protein", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewRDA_Vitamins_MineralsRow() As RDA_Vitamins_MineralsRow
            Return CType(Me.NewRow,RDA_Vitamins_MineralsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDA_Vitamins_MineralsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDA_Vitamins_MineralsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RDA_Vitamins_MineralsRowChanged(Me, New RDA_Vitamins_MineralsRowChangeEvent(CType(e.Row,RDA_Vitamins_MineralsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RDA_Vitamins_MineralsRowChanging(Me, New RDA_Vitamins_MineralsRowChangeEvent(CType(e.Row,RDA_Vitamins_MineralsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RDA_Vitamins_MineralsRowDeleted(Me, New RDA_Vitamins_MineralsRowChangeEvent(CType(e.Row,RDA_Vitamins_MineralsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RDA_Vitamins_MineralsRowDeleting(Me, New RDA_Vitamins_MineralsRowChangeEvent(CType(e.Row,RDA_Vitamins_MineralsRow), e.Action))
        End Sub

        Public Sub RemoveRDA_Vitamins_MineralsRow(ByVal row As RDA_Vitamins_MineralsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Traffic_Light_LimitsDataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFatGreen100g As Global.System.Data.DataColumn

        Private columnFatAmber100g As Global.System.Data.DataColumn

        Private columnFatRed100g As Global.System.Data.DataColumn

        Private columnFatRedPortion As Global.System.Data.DataColumn

        Private columnSaturatesGreen100g As Global.System.Data.DataColumn

        Private columnSaturatesAmber100g As Global.System.Data.DataColumn

        Private columnSaturatesRed100g As Global.System.Data.DataColumn

        Private columnSaturatesRedPortion As Global.System.Data.DataColumn

        Private columnSugarsGreen100g As Global.System.Data.DataColumn

        Private columnSugarsAmber100g As Global.System.Data.DataColumn

        Private columnSugarsRed100g As Global.System.Data.DataColumn

        Private columnSugarsRedPortion As Global.System.Data.DataColumn

        Private columnSaltGreen100g As Global.System.Data.DataColumn

        Private columnSaltAmber100g As Global.System.Data.DataColumn

        Private columnSaltRed100g As Global.System.Data.DataColumn

        Private columnSaltRedPortion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Traffic_Light_Limits"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property FatGreen100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatGreen100g
            End Get
        End Property

        Public ReadOnly Property FatAmber100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatAmber100g
            End Get
        End Property

        Public ReadOnly Property FatRed100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatRed100g
            End Get
        End Property

        Public ReadOnly Property FatRedPortionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatRedPortion
            End Get
        End Property

        Public ReadOnly Property SaturatesGreen100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesGreen100g
            End Get
        End Property

        Public ReadOnly Property SaturatesAmber100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesAmber100g
            End Get
        End Property

        Public ReadOnly Property SaturatesRed100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesRed100g
            End Get
        End Property

        Public ReadOnly Property SaturatesRedPortionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaturatesRedPortion
            End Get
        End Property

        Public ReadOnly Property SugarsGreen100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsGreen100g
            End Get
        End Property

        Public ReadOnly Property SugarsAmber100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsAmber100g
            End Get
        End Property

        Public ReadOnly Property SugarsRed100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsRed100g
            End Get
        End Property

        Public ReadOnly Property SugarsRedPortionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSugarsRedPortion
            End Get
        End Property

        Public ReadOnly Property SaltGreen100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltGreen100g
            End Get
        End Property

        Public ReadOnly Property SaltAmber100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltAmber100g
            End Get
        End Property

        Public ReadOnly Property SaltRed100gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltRed100g
            End Get
        End Property

        Public ReadOnly Property SaltRedPortionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaltRedPortion
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFatGreen100g = MyBase.Columns("FatGreen100g")
            Me.columnFatAmber100g = MyBase.Columns("FatAmber100g")
            Me.columnFatRed100g = MyBase.Columns("FatRed100g")
            Me.columnFatRedPortion = MyBase.Columns("FatRedPortion")
            Me.columnSaturatesGreen100g = MyBase.Columns("SaturatesGreen100g")
            Me.columnSaturatesAmber100g = MyBase.Columns("SaturatesAmber100g")
            Me.columnSaturatesRed100g = MyBase.Columns("SaturatesRed100g")
            Me.columnSaturatesRedPortion = MyBase.Columns("SaturatesRedPortion")
            Me.columnSugarsGreen100g = MyBase.Columns("SugarsGreen100g")
            Me.columnSugarsAmber100g = MyBase.Columns("SugarsAmber100g")
            Me.columnSugarsRed100g = MyBase.Columns("SugarsRed100g")
            Me.columnSugarsRedPortion = MyBase.Columns("SugarsRedPortion")
            Me.columnSaltGreen100g = MyBase.Columns("SaltGreen100g")
            Me.columnSaltAmber100g = MyBase.Columns("SaltAmber100g")
            Me.columnSaltRed100g = MyBase.Columns("SaltRed100g")
            Me.columnSaltRedPortion = MyBase.Columns("SaltRedPortion")
            Me.columnFatGreen100mlDrink = MyBase.Columns("FatGreen100mlDrink")
            Me.columnFatAmber100mlDrink = MyBase.Columns("FatAmber100mlDrink")
            Me.columnFatRed100mlDrink = MyBase.Columns("FatRed100mlDrink")
            Me.columnSaturatesGreen100mlDrink = MyBase.Columns("SaturatesGreen100mlDrink")
            Me.columnSaturatesAmber100mlDrink = MyBase.Columns("SaturatesAmber100mlDrink")
            Me.columnSaturatesRed100mlDrink = MyBase.Columns("SaturatesRed100mlDrink")
            Me.columnSugarsGreen100mlDrink = MyBase.Columns("SugarsGreen100mlDrink")
            Me.columnSugarsAmber100mlDrink = MyBase.Columns("SugarsAmber100mlDrink")
            Me.columnSugarsRed100mlDrink = MyBase.Columns("SugarsRed100mlDrink")
            Me.columnSaltGreen100mlDrink = MyBase.Columns("SaltGreen100mlDrink")
            Me.columnSaltAmber100mlDrink = MyBase.Columns("SaltAmber100mlDrink")
            Me.columnSaltRed100mlDrink = MyBase.Columns("SaltRed100mlDrink")
            Me.columnCaloriesMale = MyBase.Columns("CaloriesMale")
            Me.columnCaloriesFemale = MyBase.Columns("CaloriesFemale")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFatGreen100g = MyBase.Columns.Add("FatGreen100g", GetType(Decimal))
            Me.columnFatAmber100g = MyBase.Columns.Add("FatAmber100g", GetType(Decimal))
            Me.columnFatRed100g = MyBase.Columns.Add("FatRed100g", GetType(Decimal))
            Me.columnFatRedPortion = MyBase.Columns.Add("FatRedPortion", GetType(Decimal))
            Me.columnSaturatesGreen100g = MyBase.Columns.Add("SaturatesGreen100g", GetType(Decimal))
            Me.columnSaturatesAmber100g = MyBase.Columns.Add("SaturatesAmber100g", GetType(Decimal))
            Me.columnSaturatesRed100g = MyBase.Columns.Add("SaturatesRed100g", GetType(Decimal))
            Me.columnSaturatesRedPortion = MyBase.Columns.Add("SaturatesRedPortion", GetType(Decimal))
            Me.columnSugarsGreen100g = MyBase.Columns.Add("SugarsGreen100g", GetType(Decimal))
            Me.columnSugarsAmber100g = MyBase.Columns.Add("SugarsAmber100g", GetType(Decimal))
            Me.columnSugarsRed100g = MyBase.Columns.Add("SugarsRed100g", GetType(Decimal))
            Me.columnSugarsRedPortion = MyBase.Columns.Add("SugarsRedPortion", GetType(Decimal))
            Me.columnSaltGreen100g = MyBase.Columns.Add("SaltGreen100g", GetType(Decimal))
            Me.columnSaltAmber100g = MyBase.Columns.Add("SaltAmber100g", GetType(Decimal))
            Me.columnSaltRed100g = MyBase.Columns.Add("SaltRed100g", GetType(Decimal))
            Me.columnSaltRedPortion = MyBase.Columns.Add("SaltRedPortion", GetType(Decimal))
            Me.columnFatGreen100mlDrink = MyBase.Columns.Add("FatGreen100mlDrink", GetType(Decimal))
            Me.columnFatAmber100mlDrink = MyBase.Columns.Add("FatAmber100mlDrink", GetType(Decimal))
            Me.columnFatRed100mlDrink = MyBase.Columns.Add("FatRed100mlDrink", GetType(Decimal))
            Me.columnSaturatesGreen100mlDrink = MyBase.Columns.Add("SaturatesGreen100mlDrink", GetType(Decimal))
            Me.columnSaturatesAmber100mlDrink = MyBase.Columns.Add("SaturatesAmber100mlDrink", GetType(Decimal))
            Me.columnSaturatesRed100mlDrink = MyBase.Columns.Add("SaturatesRed100mlDrink", GetType(Decimal))
            Me.columnSugarsGreen100mlDrink = MyBase.Columns.Add("SugarsGreen100mlDrink", GetType(Decimal))
            Me.columnSugarsAmber100mlDrink = MyBase.Columns.Add("SugarsAmber100mlDrink", GetType(Decimal))
            Me.columnSugarsRed100mlDrink = MyBase.Columns.Add("SugarsRed100mlDrink", GetType(Decimal))
            Me.columnSaltGreen100mlDrink = MyBase.Columns.Add("SaltGreen100mlDrink", GetType(Decimal))
            Me.columnSaltAmber100mlDrink = MyBase.Columns.Add("SaltAmber100mlDrink", GetType(Decimal))
            Me.columnSaltRed100mlDrink = MyBase.Columns.Add("SaltRed100mlDrink", GetType(Decimal))
            Me.columnCaloriesMale = MyBase.Columns.Add("CaloriesMale", GetType(Decimal))
            Me.columnCaloriesFemale = MyBase.Columns.Add("CaloriesFemale", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewTraffic_Light_LimitsRow() As Traffic_Light_LimitsRow
            Return CType(Me.NewRow,Traffic_Light_LimitsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Traffic_Light_LimitsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Traffic_Light_LimitsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Traffic_Light_LimitsRowChanged(Me, New Traffic_Light_LimitsRowChangeEvent(CType(e.Row,Traffic_Light_LimitsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Traffic_Light_LimitsRowChanging(Me, New Traffic_Light_LimitsRowChangeEvent(CType(e.Row,Traffic_Light_LimitsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Traffic_Light_LimitsRowDeleted(Me, New Traffic_Light_LimitsRowChangeEvent(CType(e.Row,Traffic_Light_LimitsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Traffic_Light_LimitsRowDeleting(Me, New Traffic_Light_LimitsRowChangeEvent(CType(e.Row,Traffic_Light_LimitsRow), e.Action))
        End Sub

        Public Sub RemoveTraffic_Light_LimitsRow(ByVal row As Traffic_Light_LimitsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RDA_1_to_3Row
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRDA_1_to_3 = CType(Me.Table,RDA_1_to_3DataTable)
        End Sub
    End Class

    Partial Public Class RDA_50_plusRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRDA_50_plus = CType(Me.Table,RDA_50_plusDataTable)
        End Sub
    End Class

    Partial Public Class RDA_Vitamins_MineralsRow
        Inherits Global.System.Data.DataRow
        Private tableRDA_Vitamins_Minerals As RDA_Vitamins_MineralsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRDA_Vitamins_Minerals = CType(Me.Table,RDA_Vitamins_MineralsDataTable)
        End Sub
    End Class

    Partial Public Class Traffic_Light_LimitsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraffic_Light_Limits = CType(Me.Table,Traffic_Light_LimitsDataTable)
        End Sub
    End Class

    Public Class RDA_1_to_3RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_1_to_3Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_1_to_3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_1_to_3Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RDA_11_to_14RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_11_to_14Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_11_to_14Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_11_to_14Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RDA_15_to_18RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_15_to_18Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_15_to_18Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_15_to_18Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RDA_19_to_50RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_19_to_50Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_19_to_50Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_19_to_50Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RDA_50_plusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_50_plusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_50_plusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_50_plusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RDA_7_to_10RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_7_to_10Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_7_to_10Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_7_to_10Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class RDA_Vitamins_MineralsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RDA_Vitamins_MineralsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RDA_Vitamins_MineralsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RDA_Vitamins_MineralsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class Traffic_Light_LimitsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Traffic_Light_LimitsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Traffic_Light_LimitsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Traffic_Light_LimitsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
End Namespace

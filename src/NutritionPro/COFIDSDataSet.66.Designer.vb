Namespace NutritionPro
Partial Public Class COFIDSDataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFactors = CType(MyBase.Tables("Factors"),FactorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFactors) Is Nothing) Then
                Me.tableFactors.InitVars
            End If
        End If
        Me.tableFood = CType(MyBase.Tables("Food"),FoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFood) Is Nothing) Then
                Me.tableFood.InitVars
            End If
        End If
        Me.tableFood_Groups = CType(MyBase.Tables("Food_Groups"),Food_GroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFood_Groups) Is Nothing) Then
                Me.tableFood_Groups.InitVars
            End If
        End If
        Me.tableInorganics = CType(MyBase.Tables("Inorganics"),InorganicsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInorganics) Is Nothing) Then
                Me.tableInorganics.InitVars
            End If
        End If
        Me.tableLabelling = CType(MyBase.Tables("Labelling"),LabellingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabelling) Is Nothing) Then
                Me.tableLabelling.InitVars
            End If
        End If
        Me.tableMUFA_per_100FA = CType(MyBase.Tables("MUFA_per_100FA"),MUFA_per_100FADataTable)
        If (initTable = true) Then
            If (Not (Me.tableMUFA_per_100FA) Is Nothing) Then
                Me.tableMUFA_per_100FA.InitVars
            End If
        End If
        Me.tableMUFA_per_100gFood = CType(MyBase.Tables("MUFA_per_100gFood"),MUFA_per_100gFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMUFA_per_100gFood) Is Nothing) Then
                Me.tableMUFA_per_100gFood.InitVars
            End If
        End If
        Me.tableNutrient_Footnotes = CType(MyBase.Tables("Nutrient_Footnotes"),Nutrient_FootnotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutrient_Footnotes) Is Nothing) Then
                Me.tableNutrient_Footnotes.InitVars
            End If
        End If
        Me.tableOFA_per_100gFood = CType(MyBase.Tables("OFA_per_100gFood"),OFA_per_100gFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOFA_per_100gFood) Is Nothing) Then
                Me.tableOFA_per_100gFood.InitVars
            End If
        End If
        Me.tableOrganic_Acids = CType(MyBase.Tables("Organic_Acids"),Organic_AcidsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrganic_Acids) Is Nothing) Then
                Me.tableOrganic_Acids.InitVars
            End If
        End If
        Me.tablePhytosterols = CType(MyBase.Tables("Phytosterols"),PhytosterolsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePhytosterols) Is Nothing) Then
                Me.tablePhytosterols.InitVars
            End If
        End If
        Me.tableProximates = CType(MyBase.Tables("Proximates"),ProximatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProximates) Is Nothing) Then
                Me.tableProximates.InitVars
            End If
        End If
        Me.tablePUFA_per_100gFA = CType(MyBase.Tables("PUFA_per_100gFA"),PUFA_per_100gFADataTable)
        If (initTable = true) Then
            If (Not (Me.tablePUFA_per_100gFA) Is Nothing) Then
                Me.tablePUFA_per_100gFA.InitVars
            End If
        End If
        Me.tablePUFA_per_100gFood = CType(MyBase.Tables("PUFA_per_100gFood"),PUFA_per_100gFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePUFA_per_100gFood) Is Nothing) Then
                Me.tablePUFA_per_100gFood.InitVars
            End If
        End If
        Me.tableSFA_per_100gFA = CType(MyBase.Tables("SFA_per_100gFA"),SFA_per_100gFADataTable)
        If (initTable = true) Then
            If (Not (Me.tableSFA_per_100gFA) Is Nothing) Then
                Me.tableSFA_per_100gFA.InitVars
            End If
        End If
        Me.tableSFA_per_100gFood = CType(MyBase.Tables("SFA_per_100gFood"),SFA_per_100gFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSFA_per_100gFood) Is Nothing) Then
                Me.tableSFA_per_100gFood.InitVars
            End If
        End If
        Me.tableVitamin_Fractions = CType(MyBase.Tables("Vitamin_Fractions"),Vitamin_FractionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVitamin_Fractions) Is Nothing) Then
                Me.tableVitamin_Fractions.InitVars
            End If
        End If
        Me.tableVitamins = CType(MyBase.Tables("Vitamins"),VitaminsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVitamins) Is Nothing) Then
                Me.tableVitamins.InitVars
            End If
        End If
        Me.tableqryFoodList = CType(MyBase.Tables("qryFoodList"),qryFoodListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryFoodList) Is Nothing) Then
                Me.tableqryFoodList.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableSupplemental_Food_Information = CType(MyBase.Tables("Supplemental_Food_Information"),Supplemental_Food_InformationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSupplemental_Food_Information) Is Nothing) Then
                Me.tableSupplemental_Food_Information.InitVars
            End If
        End If
        Me.tableVersion = CType(MyBase.Tables("Version"),VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersion) Is Nothing) Then
                Me.tableVersion.InitVars
            End If
        End If
        Me.tableAllergens = CType(MyBase.Tables("Allergens"),AllergensDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllergens) Is Nothing) Then
                Me.tableAllergens.InitVars
            End If
        End If
        Me.tableFood_Allergen_Link = CType(MyBase.Tables("Food_Allergen_Link"),Food_Allergen_LinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFood_Allergen_Link) Is Nothing) Then
                Me.tableFood_Allergen_Link.InitVars
            End If
        End If
        Me.tableMeatCuts = CType(MyBase.Tables("MeatCuts"),MeatCutsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMeatCuts) Is Nothing) Then
                Me.tableMeatCuts.InitVars
            End If
        End If
        Me.tableGeneric_Advice = CType(MyBase.Tables("Generic_Advice"),Generic_AdviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneric_Advice) Is Nothing) Then
                Me.tableGeneric_Advice.InitVars
            End If
        End If
        Me.tablemeat = CType(MyBase.Tables("meat"),meatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemeat) Is Nothing) Then
                Me.tablemeat.InitVars
            End If
        End If
        Me.tableqryFoodList1 = CType(MyBase.Tables("qryFoodList1"),qryFoodList1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryFoodList1) Is Nothing) Then
                Me.tableqryFoodList1.InitVars
            End If
        End If
        Me.tableqryFoodList2 = CType(MyBase.Tables("qryFoodList2"),qryFoodList2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryFoodList2) Is Nothing) Then
                Me.tableqryFoodList2.InitVars
            End If
        End If
        Me._relation_E2FC5C0D_5F69_4346_9BE0_CBC8B48E82E9_ = Me.Relations("FK_tableFactors_tableFood")
        Me._relation_721363CF_C2AB_43C8_835E_240F6A3B9614_ = Me.Relations("FK_tableInorganics_tableFood")
        Me._relation_1AA82080_7682_4A3C_97A2_7EAE31F25D3A_ = Me.Relations("FK_tableLabelling_tableFood")
        Me._relation_D8DF20EB_A476_4F43_8577_3C2597B12674_ = Me.Relations("FK_tableMUFA_per_100FA_tableFood")
        Me._relation_6B4DC845_2546_41C4_A758_E299D21F7603_ = Me.Relations("FK_tableMUFA_per_100gFood_tableFood")
        Me._relation_A6347911_D780_4A5B_9A15_628FF3CBFE16_ = Me.Relations("FK_tableNutrient_Footnotes_tableFood")
        Me._relation_80BCA033_CB70_4B7F_A8DF_78CD95F9D551_ = Me.Relations("FK_tableOFA_per_100gFood_tableFood")
        Me._relation_1F45EC51_EC3B_4F07_8AE5_B2A1974C2F39_ = Me.Relations("FK_tableOrganic_Acids_tableFood")
        Me._relation_A90E65C6_A6C9_4DFD_AD19_253824A03F55_ = Me.Relations("FK_tablePhytosterols_tableFood")
        Me._relation_CA9F7BC7_35C6_4B9A_9424_7EF9097A50C9_ = Me.Relations("FK_tableProximates_tableFood")
        Me._relation_809BCBF7_043E_4070_A53B_1473E3510511_ = Me.Relations("FK_tablePUFA_per_100gFA_tableFood")
        Me._relation_012EFD5F_A99E_4682_A03E_C69AC9B35A14_ = Me.Relations("FK_tablePUFA_per_100gFood_tableFood")
        Me._relation_8A0D0677_F423_4A09_BBB9_A64DA42E8AB1_ = Me.Relations("FK_tableSFA_per_100gFA_tableFood")
        Me._relation_CDE75B6B_D65C_4896_B94E_F622FB7D9C99_ = Me.Relations("FK_tableSFA_per_100gFood_tableFood")
        Me._relation_B29E6AD2_264F_49E1_ADB4_B9C475D630DF_ = Me.Relations("FK_tableVitamin_Fractions_tableFood")
        Me._relation_97B00083_5F28_47CD_B5DB_7DC856BCDD67_ = Me.Relations("FK_tableVitamins_tableFood")
    End Sub

    Public Delegate Sub FactorsRowChangeEventHandler(ByVal sender As Object, ByVal e As FactorsRowChangeEvent)

    Public Delegate Sub FoodRowChangeEventHandler(ByVal sender As Object, ByVal e As FoodRowChangeEvent)

    Public Delegate Sub Food_GroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As Food_GroupsRowChangeEvent)

    Public Delegate Sub InorganicsRowChangeEventHandler(ByVal sender As Object, ByVal e As InorganicsRowChangeEvent)

    Public Delegate Sub LabellingRowChangeEventHandler(ByVal sender As Object, ByVal e As LabellingRowChangeEvent)

    Public Delegate Sub MUFA_per_100FARowChangeEventHandler(ByVal sender As Object, ByVal e As MUFA_per_100FARowChangeEvent)

    Public Delegate Sub MUFA_per_100gFoodRowChangeEventHandler(ByVal sender As Object, ByVal e As MUFA_per_100gFoodRowChangeEvent)

    Public Delegate Sub Nutrient_FootnotesRowChangeEventHandler(ByVal sender As Object, ByVal e As Nutrient_FootnotesRowChangeEvent)

    Public Delegate Sub OFA_per_100gFoodRowChangeEventHandler(ByVal sender As Object, ByVal e As OFA_per_100gFoodRowChangeEvent)

    Public Delegate Sub Organic_AcidsRowChangeEventHandler(ByVal sender As Object, ByVal e As Organic_AcidsRowChangeEvent)

    Public Delegate Sub PhytosterolsRowChangeEventHandler(ByVal sender As Object, ByVal e As PhytosterolsRowChangeEvent)

    Public Delegate Sub ProximatesRowChangeEventHandler(ByVal sender As Object, ByVal e As ProximatesRowChangeEvent)

    Public Delegate Sub PUFA_per_100gFARowChangeEventHandler(ByVal sender As Object, ByVal e As PUFA_per_100gFARowChangeEvent)

    Public Delegate Sub PUFA_per_100gFoodRowChangeEventHandler(ByVal sender As Object, ByVal e As PUFA_per_100gFoodRowChangeEvent)

    Public Delegate Sub SFA_per_100gFARowChangeEventHandler(ByVal sender As Object, ByVal e As SFA_per_100gFARowChangeEvent)

    Public Delegate Sub SFA_per_100gFoodRowChangeEventHandler(ByVal sender As Object, ByVal e As SFA_per_100gFoodRowChangeEvent)

    Public Delegate Sub Vitamin_FractionsRowChangeEventHandler(ByVal sender As Object, ByVal e As Vitamin_FractionsRowChangeEvent)

    Public Delegate Sub VitaminsRowChangeEventHandler(ByVal sender As Object, ByVal e As VitaminsRowChangeEvent)

    Public Delegate Sub qryFoodListRowChangeEventHandler(ByVal sender As Object, ByVal e As qryFoodListRowChangeEvent)

    Public Delegate Sub CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyRowChangeEvent)

    Public Delegate Sub Supplemental_Food_InformationRowChangeEventHandler(ByVal sender As Object, ByVal e As Supplemental_Food_InformationRowChangeEvent)

    Public Delegate Sub VersionRowChangeEventHandler(ByVal sender As Object, ByVal e As VersionRowChangeEvent)

    Public Delegate Sub AllergensRowChangeEventHandler(ByVal sender As Object, ByVal e As AllergensRowChangeEvent)

    Public Delegate Sub Food_Allergen_LinkRowChangeEventHandler(ByVal sender As Object, ByVal e As Food_Allergen_LinkRowChangeEvent)

    Public Delegate Sub MeatCutsRowChangeEventHandler(ByVal sender As Object, ByVal e As MeatCutsRowChangeEvent)

    Public Delegate Sub Generic_AdviceRowChangeEventHandler(ByVal sender As Object, ByVal e As Generic_AdviceRowChangeEvent)

    Public Delegate Sub meatRowChangeEventHandler(ByVal sender As Object, ByVal e As meatRowChangeEvent)

    Public Delegate Sub qryFoodList1RowChangeEventHandler(ByVal sender As Object, ByVal e As qryFoodList1RowChangeEvent)

    Public Delegate Sub qryFoodList2RowChangeEventHandler(ByVal sender As Object, ByVal e As qryFoodList2RowChangeEvent)

    Partial Public Class FactorsDataTable
        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnEDPOR = MyBase.Columns.Add("EDPOR", GetType(String))
            Me.columnSPECGRAV = MyBase.Columns.Add("SPECGRAV", GetType(String))
            Me.columnSOLD = MyBase.Columns.Add("SOLD", GetType(String))
            Me.columnNCF = MyBase.Columns.Add("NCF", GetType(String))
            Me.columnGCF = MyBase.Columns.Add("GCF", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FactorsRow)
        End Function
    End Class

    Partial Public Class FoodDataTable
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoodRow
            Get
                Return CType(Me.Rows(index),FoodRow)
            End Get
        End Property

        Public Overloads Sub AddFoodRow(ByVal row As FoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As FoodRow
            Return CType(Me.Rows.Find(New Object() {ID}),FoodRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoodDataTable = CType(MyBase.Clone,FoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFoodName = MyBase.Columns("FoodName")
            Me.columnFoodGroup = MyBase.Columns("FoodGroup")
            Me.columnConstant = MyBase.Columns("Constant")
            Me.columnPrevious = MyBase.Columns("Previous")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnDescriptionFootnote = MyBase.Columns("DescriptionFootnote")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnIngredientDeclarationName = MyBase.Columns("IngredientDeclarationName")
            Me.columnOrigin = MyBase.Columns("Origin")
            Me.columnVerified = MyBase.Columns("Verified")
            Me.columnCOFIDSIncomplete = MyBase.Columns("COFIDSIncomplete")
            Me.columnRecipeId = MyBase.Columns("RecipeId")
            Me.columnMeatContent = MyBase.Columns("MeatContent")
            Me.columnMeat = MyBase.Columns("Meat")
            Me.columnFavourite = MyBase.Columns("Favourite")
            Me.columnAllergen = MyBase.Columns("Allergen")
            Me.columnUserReference = MyBase.Columns("UserReference")
            Me.columnCostPerKilo = MyBase.Columns("CostPerKilo")
            Me.columnContainsFruitAndVegetable = MyBase.Columns("ContainsFruitAndVegetable")
            Me.columnContainsDriedFruitsAndVegetable = MyBase.Columns("ContainsDriedFruitsAndVegetable")
            Me.columnContainsNuts = MyBase.Columns("ContainsNuts")
            Me.columnFVNPercentage = MyBase.Columns("FVNPercentage")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnDescription = MyBase.Columns.Add("Description", GetType(String))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFoodName = MyBase.Columns.Add("FoodName", GetType(String))
            Me.columnFoodGroup = MyBase.Columns.Add("FoodGroup", GetType(String))
            Me.columnConstant = MyBase.Columns.Add("Constant", GetType(String))
            Me.columnPrevious = MyBase.Columns.Add("Previous", GetType(String))
            Me.columnComments = MyBase.Columns.Add("Comments", GetType(String))
            Me.columnDescriptionFootnote = MyBase.Columns.Add("DescriptionFootnote", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnIngredientDeclarationName = MyBase.Columns.Add("IngredientDeclarationName", GetType(String))
            Me.columnOrigin = MyBase.Columns.Add("Origin", GetType(String))
            Me.columnVerified = MyBase.Columns.Add("Verified", GetType(Boolean))
            Me.columnCOFIDSIncomplete = MyBase.Columns.Add("COFIDSIncomplete", GetType(Boolean))
            Me.columnRecipeId = MyBase.Columns.Add("RecipeId", GetType(Integer))
            Me.columnMeatContent = MyBase.Columns.Add("MeatContent", GetType(Decimal))
            Me.columnMeat = MyBase.Columns.Add("Meat", GetType(Boolean))
            Me.columnFavourite = MyBase.Columns.Add("Favourite", GetType(Boolean))
            Me.columnAllergen = MyBase.Columns.Add("Allergen", GetType(String))
            Me.columnUserReference = MyBase.Columns.Add("UserReference", GetType(String))
            Me.columnCostPerKilo = MyBase.Columns.Add("CostPerKilo", GetType(Decimal))
            Me.columnContainsFruitAndVegetable = MyBase.Columns.Add("ContainsFruitAndVegetable", GetType(Boolean))
            Me.columnContainsDriedFruitsAndVegetable = MyBase.Columns.Add("ContainsDriedFruitsAndVegetable", GetType(Boolean))
            Me.columnContainsNuts = MyBase.Columns.Add("ContainsNuts", GetType(Boolean))
            Me.columnFVNPercentage = MyBase.Columns.Add("FVNPercentage", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewFoodRow() As FoodRow
            Return CType(Me.NewRow,FoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FoodRowChanged(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FoodRowChanging(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoodRowDeleted(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FoodRowDeleting(Me, New FoodRowChangeEvent(CType(e.Row,FoodRow), e.Action))
        End Sub

        Public Sub RemoveFoodRow(ByVal row As FoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Food_GroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Food_GroupsRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "Food_Groups"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Food_GroupsRow
            Get
                Return CType(Me.Rows(index),Food_GroupsRow)
            End Get
        End Property

        Public Event Food_GroupsRowChanging As Food_GroupsRowChangeEventHandler

        Public Event Food_GroupsRowChanged As Food_GroupsRowChangeEventHandler

        Public Event Food_GroupsRowDeleting As Food_GroupsRowChangeEventHandler

        Public Event Food_GroupsRowDeleted As Food_GroupsRowChangeEventHandler

        Public Overloads Sub AddFood_GroupsRow(ByVal row As Food_GroupsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Food_GroupsDataTable = CType(MyBase.Clone,Food_GroupsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Food_GroupsDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewFood_GroupsRow() As Food_GroupsRow
            Return CType(Me.NewRow,Food_GroupsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Food_GroupsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Food_GroupsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Food_GroupsRowChanged(Me, New Food_GroupsRowChangeEvent(CType(e.Row,Food_GroupsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Food_GroupsRowChanging(Me, New Food_GroupsRowChangeEvent(CType(e.Row,Food_GroupsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Food_GroupsRowDeleted(Me, New Food_GroupsRowChangeEvent(CType(e.Row,Food_GroupsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Food_GroupsRowDeleting(Me, New Food_GroupsRowChangeEvent(CType(e.Row,Food_GroupsRow), e.Action))
        End Sub

        Public Sub RemoveFood_GroupsRow(ByVal row As Food_GroupsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class InorganicsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "Inorganics"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnNA = MyBase.Columns.Add("NA", GetType(String))
            Me.columnK = MyBase.Columns.Add("K", GetType(String))
            Me.columnCA = MyBase.Columns.Add("CA", GetType(String))
            Me.columnFE = MyBase.Columns.Add("FE", GetType(String))
            Me.columnMG = MyBase.Columns.Add("MG", GetType(String))
            Me.columnP = MyBase.Columns.Add("P", GetType(String))
            Me.columnCL = MyBase.Columns.Add("CL", GetType(String))
            Me.columnCU = MyBase.Columns.Add("CU", GetType(String))
            Me.columnZN = MyBase.Columns.Add("ZN", GetType(String))
            Me.columnI = MyBase.Columns.Add("I", GetType(String))
            Me.columnMN = MyBase.Columns.Add("MN", GetType(String))
            Me.columnSE = MyBase.Columns.Add("SE", GetType(String))
            Me.columnNAValue = MyBase.Columns.Add("NAValue", GetType(Decimal))
            Me.columnKValue = MyBase.Columns.Add("KValue", GetType(Decimal))
            Me.columnCAValue = MyBase.Columns.Add("CAValue", GetType(Decimal))
            Me.columnFEValue = MyBase.Columns.Add("FEValue", GetType(Decimal))
            Me.columnMGValue = MyBase.Columns.Add("MGValue", GetType(Decimal))
            Me.columnPValue = MyBase.Columns.Add("PValue", GetType(Decimal))
            Me.columnCLValue = MyBase.Columns.Add("CLValue", GetType(Decimal))
            Me.columnCUValue = MyBase.Columns.Add("CUValue", GetType(Decimal))
            Me.columnZNValue = MyBase.Columns.Add("ZNValue", GetType(Decimal))
            Me.columnIValue = MyBase.Columns.Add("IValue", GetType(Decimal))
            Me.columnMNValue = MyBase.Columns.Add("MNValue", GetType(Decimal))
            Me.columnSEValue = MyBase.Columns.Add("SEValue", GetType(Decimal))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InorganicsRow)
        End Function
    End Class

    Partial Public Class LabellingDataTable
        Public Overloads Sub AddLabellingRow(ByVal row As LabellingRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As LabellingRow
            Return CType(Me.Rows.Find(New Object() {ID}),LabellingRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LabellingDataTable = CType(MyBase.Clone,LabellingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LabellingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnLKCAL = MyBase.Columns("LKCAL")
            Me.columnLCHO = MyBase.Columns("LCHO")
            Me.columnLKJ = MyBase.Columns("LKJ")
            Me.columnLPROT = MyBase.Columns("LPROT")
            Me.columnLTOTSUG = MyBase.Columns("LTOTSUG")
            Me.columnLSTAR = MyBase.Columns("LSTAR")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnLKCALValue = MyBase.Columns("LKCALValue")
            Me.columnLCHOValue = MyBase.Columns("LCHOValue")
            Me.columnLKJValue = MyBase.Columns("LKJValue")
            Me.columnLPROTValue = MyBase.Columns("LPROTValue")
            Me.columnLTOTSUGValue = MyBase.Columns("LTOTSUGValue")
            Me.columnLSTARValue = MyBase.Columns("LSTARValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnLKCAL = MyBase.Columns.Add("LKCAL", GetType(String))
            Me.columnLCHO = MyBase.Columns.Add("LCHO", GetType(String))
            Me.columnLKJ = MyBase.Columns.Add("LKJ", GetType(String))
            Me.columnLPROT = MyBase.Columns.Add("LPROT", GetType(String))
            Me.columnLTOTSUG = MyBase.Columns.Add("LTOTSUG", GetType(String))
            Me.columnLSTAR = MyBase.Columns.Add("LSTAR", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnLKCALValue = MyBase.Columns.Add("LKCALValue", GetType(Decimal))
            Me.columnLCHOValue = MyBase.Columns.Add("LCHOValue", GetType(Decimal))
            Me.columnLKJValue = MyBase.Columns.Add("LKJValue", GetType(Decimal))
            Me.columnLPROTValue = MyBase.Columns.Add("LPROTValue", GetType(Decimal))
            Me.columnLTOTSUGValue = MyBase.Columns.Add("LTOTSUGValue", GetType(Decimal))
            Me.columnLSTARValue = MyBase.Columns.Add("LSTARValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewLabellingRow() As LabellingRow
            Return CType(Me.NewRow,LabellingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LabellingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LabellingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LabellingRowChanged(Me, New LabellingRowChangeEvent(CType(e.Row,LabellingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LabellingRowChanging(Me, New LabellingRowChangeEvent(CType(e.Row,LabellingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LabellingRowDeleted(Me, New LabellingRowChangeEvent(CType(e.Row,LabellingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LabellingRowDeleting(Me, New LabellingRowChangeEvent(CType(e.Row,LabellingRow), e.Action))
        End Sub

        Public Sub RemoveLabellingRow(ByVal row As LabellingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MUFA_per_100FADataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "MUFA_per_100FA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFAC101 = MyBase.Columns("FAC101")
            Me.columnFAC101c = MyBase.Columns("FAC101c")
            Me.columnFAC121 = MyBase.Columns("FAC121")
            Me.columnFAC121c = MyBase.Columns("FAC121c")
            Me.columnFAC141 = MyBase.Columns("FAC141")
            Me.columnFAC141c = MyBase.Columns("FAC141c")
            Me.columnFAC151 = MyBase.Columns("FAC151")
            Me.columnFAC151c = MyBase.Columns("FAC151c")
            Me.columnFAC161 = MyBase.Columns("FAC161")
            Me.columnFAC161c = MyBase.Columns("FAC161c")
            Me.columnFAC171 = MyBase.Columns("FAC171")
            Me.columnFAC171c = MyBase.Columns("FAC171c")
            Me.columnFAC181 = MyBase.Columns("FAC181")
            Me.columnFAC181c = MyBase.Columns("FAC181c")
            Me.columnFAC181n7 = MyBase.Columns("FAC181n7")
            Me.columnFAC181n9 = MyBase.Columns("FAC181n9")
            Me.columnFAC201 = MyBase.Columns("FAC201")
            Me.columnFAC201c = MyBase.Columns("FAC201c")
            Me.columnFAC221 = MyBase.Columns("FAC221")
            Me.columnFAC221c = MyBase.Columns("FAC221c")
            Me.columnFAC221n11 = MyBase.Columns("FAC221n11")
            Me.columnFAC221n9 = MyBase.Columns("FAC221n9")
            Me.columnFAC241 = MyBase.Columns("FAC241")
            Me.columnFAC241c = MyBase.Columns("FAC241c")
            Me.columnMONOFACtr = MyBase.Columns("MONOFACtr")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnFAC101Value = MyBase.Columns("FAC101Value")
            Me.columnFAC101cValue = MyBase.Columns("FAC101cValue")
            Me.columnFAC121Value = MyBase.Columns("FAC121Value")
            Me.columnFAC121cValue = MyBase.Columns("FAC121cValue")
            Me.columnFAC141Value = MyBase.Columns("FAC141Value")
            Me.columnFAC141cValue = MyBase.Columns("FAC141cValue")
            Me.columnFAC151Value = MyBase.Columns("FAC151Value")
            Me.columnFAC151cValue = MyBase.Columns("FAC151cValue")
            Me.columnFAC161Value = MyBase.Columns("FAC161Value")
            Me.columnFAC161cValue = MyBase.Columns("FAC161cValue")
            Me.columnFAC171Value = MyBase.Columns("FAC171Value")
            Me.columnFAC171cValue = MyBase.Columns("FAC171cValue")
            Me.columnFAC181Value = MyBase.Columns("FAC181Value")
            Me.columnFAC181cValue = MyBase.Columns("FAC181cValue")
            Me.columnFAC181n7Value = MyBase.Columns("FAC181n7Value")
            Me.columnFAC181n9Value = MyBase.Columns("FAC181n9Value")
            Me.columnFAC201Value = MyBase.Columns("FAC201Value")
            Me.columnFAC201cValue = MyBase.Columns("FAC201cValue")
            Me.columnFAC221Value = MyBase.Columns("FAC221Value")
            Me.columnFAC221cValue = MyBase.Columns("FAC221cValue")
            Me.columnFAC221n11Value = MyBase.Columns("FAC221n11Value")
            Me.columnFAC221n9Value = MyBase.Columns("FAC221n9Value")
            Me.columnFAC241Value = MyBase.Columns("FAC241Value")
            Me.columnFAC241cValue = MyBase.Columns("FAC241cValue")
            Me.columnMONOFACtrValue = MyBase.Columns("MONOFACtrValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFAC101 = MyBase.Columns.Add("FAC101", GetType(String))
            Me.columnFAC101c = MyBase.Columns.Add("FAC101c", GetType(String))
            Me.columnFAC121 = MyBase.Columns.Add("FAC121", GetType(String))
            Me.columnFAC121c = MyBase.Columns.Add("FAC121c", GetType(String))
            Me.columnFAC141 = MyBase.Columns.Add("FAC141", GetType(String))
            Me.columnFAC141c = MyBase.Columns.Add("FAC141c", GetType(String))
            Me.columnFAC151 = MyBase.Columns.Add("FAC151", GetType(String))
            Me.columnFAC151c = MyBase.Columns.Add("FAC151c", GetType(String))
            Me.columnFAC161 = MyBase.Columns.Add("FAC161", GetType(String))
            Me.columnFAC161c = MyBase.Columns.Add("FAC161c", GetType(String))
            Me.columnFAC171 = MyBase.Columns.Add("FAC171", GetType(String))
            Me.columnFAC171c = MyBase.Columns.Add("FAC171c", GetType(String))
            Me.columnFAC181 = MyBase.Columns.Add("FAC181", GetType(String))
            Me.columnFAC181c = MyBase.Columns.Add("FAC181c", GetType(String))
            Me.columnFAC181n7 = MyBase.Columns.Add("FAC181n7", GetType(String))
            Me.columnFAC181n9 = MyBase.Columns.Add("FAC181n9", GetType(String))
            Me.columnFAC201 = MyBase.Columns.Add("FAC201", GetType(String))
            Me.columnFAC201c = MyBase.Columns.Add("FAC201c", GetType(String))
            Me.columnFAC221 = MyBase.Columns.Add("FAC221", GetType(String))
            Me.columnFAC221c = MyBase.Columns.Add("FAC221c", GetType(String))
            Me.columnFAC221n11 = MyBase.Columns.Add("FAC221n11", GetType(String))
            Me.columnFAC221n9 = MyBase.Columns.Add("FAC221n9", GetType(String))
            Me.columnFAC241 = MyBase.Columns.Add("FAC241", GetType(String))
            Me.columnFAC241c = MyBase.Columns.Add("FAC241c", GetType(String))
            Me.columnMONOFACtr = MyBase.Columns.Add("MONOFACtr", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnFAC101Value = MyBase.Columns.Add("FAC101Value", GetType(Decimal))
            Me.columnFAC101cValue = MyBase.Columns.Add("FAC101cValue", GetType(Decimal))
            Me.columnFAC121Value = MyBase.Columns.Add("FAC121Value", GetType(Decimal))
            Me.columnFAC121cValue = MyBase.Columns.Add("FAC121cValue", GetType(Decimal))
            Me.columnFAC141Value = MyBase.Columns.Add("FAC141Value", GetType(Decimal))
            Me.columnFAC141cValue = MyBase.Columns.Add("FAC141cValue", GetType(Decimal))
            Me.columnFAC151Value = MyBase.Columns.Add("FAC151Value", GetType(Decimal))
            Me.columnFAC151cValue = MyBase.Columns.Add("FAC151cValue", GetType(Decimal))
            Me.columnFAC161Value = MyBase.Columns.Add("FAC161Value", GetType(Decimal))
            Me.columnFAC161cValue = MyBase.Columns.Add("FAC161cValue", GetType(Decimal))
            Me.columnFAC171Value = MyBase.Columns.Add("FAC171Value", GetType(Decimal))
            Me.columnFAC171cValue = MyBase.Columns.Add("FAC171cValue", GetType(Decimal))
            Me.columnFAC181Value = MyBase.Columns.Add("FAC181Value", GetType(Decimal))
            Me.columnFAC181cValue = MyBase.Columns.Add("FAC181cValue", GetType(Decimal))
            Me.columnFAC181n7Value = MyBase.Columns.Add("FAC181n7Value", GetType(Decimal))
            Me.columnFAC181n9Value = MyBase.Columns.Add("FAC181n9Value", GetType(Decimal))
            Me.columnFAC201Value = MyBase.Columns.Add("FAC201Value", GetType(Decimal))
            Me.columnFAC201cValue = MyBase.Columns.Add("FAC201cValue", GetType(Decimal))
            Me.columnFAC221Value = MyBase.Columns.Add("FAC221Value", GetType(Decimal))
            Me.columnFAC221cValue = MyBase.Columns.Add("FAC221cValue", GetType(Decimal))
            Me.columnFAC221n11Value = MyBase.Columns.Add("FAC221n11Value", GetType(Decimal))
            Me.columnFAC221n9Value = MyBase.Columns.Add("FAC221n9Value", GetType(Decimal))
            Me.columnFAC241Value = MyBase.Columns.Add("FAC241Value", GetType(Decimal))
            Me.columnFAC241cValue = MyBase.Columns.Add("FAC241cValue", GetType(Decimal))
            Me.columnMONOFACtrValue = MyBase.Columns.Add("MONOFACtrValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewMUFA_per_100FARow() As MUFA_per_100FARow
            Return CType(Me.NewRow,MUFA_per_100FARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MUFA_per_100FARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MUFA_per_100FARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MUFA_per_100FARowChanged(Me, New MUFA_per_100FARowChangeEvent(CType(e.Row,MUFA_per_100FARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MUFA_per_100FARowChanging(Me, New MUFA_per_100FARowChangeEvent(CType(e.Row,MUFA_per_100FARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MUFA_per_100FARowDeleted(Me, New MUFA_per_100FARowChangeEvent(CType(e.Row,MUFA_per_100FARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MUFA_per_100FARowDeleting(Me, New MUFA_per_100FARowChangeEvent(CType(e.Row,MUFA_per_100FARow), e.Action))
        End Sub

        Public Sub RemoveMUFA_per_100FARow(ByVal row As MUFA_per_100FARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MUFA_per_100gFoodDataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFOD101 As Global.System.Data.DataColumn

        Private columnFOD101c As Global.System.Data.DataColumn

        Private columnFOD121 As Global.System.Data.DataColumn

        Private columnFOD121c As Global.System.Data.DataColumn

        Private columnFOD141 As Global.System.Data.DataColumn

        Private columnFOD141c As Global.System.Data.DataColumn

        Private columnFOD151 As Global.System.Data.DataColumn

        Private columnFOD151c As Global.System.Data.DataColumn

        Private columnFOD161 As Global.System.Data.DataColumn

        Private columnFOD161c As Global.System.Data.DataColumn

        Private columnFOD171 As Global.System.Data.DataColumn

        Private columnFOD171c As Global.System.Data.DataColumn

        Private columnFOD181 As Global.System.Data.DataColumn

        Private columnFOD181c As Global.System.Data.DataColumn

        Private columnFOD181n7 As Global.System.Data.DataColumn

        Private columnFOD181n9 As Global.System.Data.DataColumn

        Private columnFOD201 As Global.System.Data.DataColumn

        Private columnFOD201c As Global.System.Data.DataColumn

        Private columnFOD221 As Global.System.Data.DataColumn

        Private columnFOD221c As Global.System.Data.DataColumn

        Private columnFOD221n11 As Global.System.Data.DataColumn

        Private columnFOD221n9 As Global.System.Data.DataColumn

        Private columnFOD241 As Global.System.Data.DataColumn

        Private columnFOD241c As Global.System.Data.DataColumn

        Private columnMONOFODtr As Global.System.Data.DataColumn

        Private columnUserEntered As Global.System.Data.DataColumn

        Private columnFOD101Value As Global.System.Data.DataColumn

        Private columnFOD101cValue As Global.System.Data.DataColumn

        Private columnFOD121Value As Global.System.Data.DataColumn

        Private columnFOD121cValue As Global.System.Data.DataColumn

        Private columnFOD141Value As Global.System.Data.DataColumn

        Private columnFOD141cValue As Global.System.Data.DataColumn

        Private columnFOD151Value As Global.System.Data.DataColumn

        Private columnFOD151cValue As Global.System.Data.DataColumn

        Private columnFOD161Value As Global.System.Data.DataColumn

        Private columnFOD161cValue As Global.System.Data.DataColumn

        Private columnFOD171Value As Global.System.Data.DataColumn

        Private columnFOD171cValue As Global.System.Data.DataColumn

        Private columnFOD181Value As Global.System.Data.DataColumn

        Private columnFOD181cValue As Global.System.Data.DataColumn

        Private columnFOD181n7Value As Global.System.Data.DataColumn

        Private columnFOD181n9Value As Global.System.Data.DataColumn

        Private columnFOD201Value As Global.System.Data.DataColumn

        Private columnFOD201cValue As Global.System.Data.DataColumn

        Private columnFOD221Value As Global.System.Data.DataColumn

        Private columnFOD221cValue As Global.System.Data.DataColumn

        Private columnFOD221n11Value As Global.System.Data.DataColumn

        Private columnFOD221n9Value As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MUFA_per_100gFood"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FOD101Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD101
            End Get
        End Property

        Public ReadOnly Property FOD101cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD101c
            End Get
        End Property

        Public ReadOnly Property FOD121Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD121
            End Get
        End Property

        Public ReadOnly Property FOD121cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD121c
            End Get
        End Property

        Public ReadOnly Property FOD141Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD141
            End Get
        End Property

        Public ReadOnly Property FOD141cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD141c
            End Get
        End Property

        Public ReadOnly Property FOD151Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD151
            End Get
        End Property

        Public ReadOnly Property FOD151cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD151c
            End Get
        End Property

        Public ReadOnly Property FOD161Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD161
            End Get
        End Property

        Public ReadOnly Property FOD161cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD161c
            End Get
        End Property

        Public ReadOnly Property FOD171Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD171
            End Get
        End Property

        Public ReadOnly Property FOD171cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD171c
            End Get
        End Property

        Public ReadOnly Property FOD181Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181
            End Get
        End Property

        Public ReadOnly Property FOD181cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181c
            End Get
        End Property

        Public ReadOnly Property FOD181n7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181n7
            End Get
        End Property

        Public ReadOnly Property FOD181n9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181n9
            End Get
        End Property

        Public ReadOnly Property FOD201Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD201
            End Get
        End Property

        Public ReadOnly Property FOD201cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD201c
            End Get
        End Property

        Public ReadOnly Property FOD221Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221
            End Get
        End Property

        Public ReadOnly Property FOD221cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221c
            End Get
        End Property

        Public ReadOnly Property FOD221n11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221n11
            End Get
        End Property

        Public ReadOnly Property FOD221n9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221n9
            End Get
        End Property

        Public ReadOnly Property FOD241Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD241
            End Get
        End Property

        Public ReadOnly Property FOD241cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD241c
            End Get
        End Property

        Public ReadOnly Property MONOFODtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFODtr
            End Get
        End Property

        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property

        Public ReadOnly Property FOD101ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD101Value
            End Get
        End Property

        Public ReadOnly Property FOD101cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD101cValue
            End Get
        End Property

        Public ReadOnly Property FOD121ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD121Value
            End Get
        End Property

        Public ReadOnly Property FOD121cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD121cValue
            End Get
        End Property

        Public ReadOnly Property FOD141ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD141Value
            End Get
        End Property

        Public ReadOnly Property FOD141cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD141cValue
            End Get
        End Property

        Public ReadOnly Property FOD151ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD151Value
            End Get
        End Property

        Public ReadOnly Property FOD151cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD151cValue
            End Get
        End Property

        Public ReadOnly Property FOD161ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD161Value
            End Get
        End Property

        Public ReadOnly Property FOD161cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD161cValue
            End Get
        End Property

        Public ReadOnly Property FOD171ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD171Value
            End Get
        End Property

        Public ReadOnly Property FOD171cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD171cValue
            End Get
        End Property

        Public ReadOnly Property FOD181ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181Value
            End Get
        End Property

        Public ReadOnly Property FOD181cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181cValue
            End Get
        End Property

        Public ReadOnly Property FOD181n7ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181n7Value
            End Get
        End Property

        Public ReadOnly Property FOD181n9ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD181n9Value
            End Get
        End Property

        Public ReadOnly Property FOD201ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD201Value
            End Get
        End Property

        Public ReadOnly Property FOD201cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD201cValue
            End Get
        End Property

        Public ReadOnly Property FOD221ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221Value
            End Get
        End Property

        Public ReadOnly Property FOD221cValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221cValue
            End Get
        End Property

        Public ReadOnly Property FOD221n11ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221n11Value
            End Get
        End Property

        Public ReadOnly Property FOD221n9ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD221n9Value
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFOD101 = MyBase.Columns("FOD101")
            Me.columnFOD101c = MyBase.Columns("FOD101c")
            Me.columnFOD121 = MyBase.Columns("FOD121")
            Me.columnFOD121c = MyBase.Columns("FOD121c")
            Me.columnFOD141 = MyBase.Columns("FOD141")
            Me.columnFOD141c = MyBase.Columns("FOD141c")
            Me.columnFOD151 = MyBase.Columns("FOD151")
            Me.columnFOD151c = MyBase.Columns("FOD151c")
            Me.columnFOD161 = MyBase.Columns("FOD161")
            Me.columnFOD161c = MyBase.Columns("FOD161c")
            Me.columnFOD171 = MyBase.Columns("FOD171")
            Me.columnFOD171c = MyBase.Columns("FOD171c")
            Me.columnFOD181 = MyBase.Columns("FOD181")
            Me.columnFOD181c = MyBase.Columns("FOD181c")
            Me.columnFOD181n7 = MyBase.Columns("FOD181n7")
            Me.columnFOD181n9 = MyBase.Columns("FOD181n9")
            Me.columnFOD201 = MyBase.Columns("FOD201")
            Me.columnFOD201c = MyBase.Columns("FOD201c")
            Me.columnFOD221 = MyBase.Columns("FOD221")
            Me.columnFOD221c = MyBase.Columns("FOD221c")
            Me.columnFOD221n11 = MyBase.Columns("FOD221n11")
            Me.columnFOD221n9 = MyBase.Columns("FOD221n9")
            Me.columnFOD241 = MyBase.Columns("FOD241")
            Me.columnFOD241c = MyBase.Columns("FOD241c")
            Me.columnMONOFODtr = MyBase.Columns("MONOFODtr")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnFOD101Value = MyBase.Columns("FOD101Value")
            Me.columnFOD101cValue = MyBase.Columns("FOD101cValue")
            Me.columnFOD121Value = MyBase.Columns("FOD121Value")
            Me.columnFOD121cValue = MyBase.Columns("FOD121cValue")
            Me.columnFOD141Value = MyBase.Columns("FOD141Value")
            Me.columnFOD141cValue = MyBase.Columns("FOD141cValue")
            Me.columnFOD151Value = MyBase.Columns("FOD151Value")
            Me.columnFOD151cValue = MyBase.Columns("FOD151cValue")
            Me.columnFOD161Value = MyBase.Columns("FOD161Value")
            Me.columnFOD161cValue = MyBase.Columns("FOD161cValue")
            Me.columnFOD171Value = MyBase.Columns("FOD171Value")
            Me.columnFOD171cValue = MyBase.Columns("FOD171cValue")
            Me.columnFOD181Value = MyBase.Columns("FOD181Value")
            Me.columnFOD181cValue = MyBase.Columns("FOD181cValue")
            Me.columnFOD181n7Value = MyBase.Columns("FOD181n7Value")
            Me.columnFOD181n9Value = MyBase.Columns("FOD181n9Value")
            Me.columnFOD201Value = MyBase.Columns("FOD201Value")
            Me.columnFOD201cValue = MyBase.Columns("FOD201cValue")
            Me.columnFOD221Value = MyBase.Columns("FOD221Value")
            Me.columnFOD221cValue = MyBase.Columns("FOD221cValue")
            Me.columnFOD221n11Value = MyBase.Columns("FOD221n11Value")
            Me.columnFOD221n9Value = MyBase.Columns("FOD221n9Value")
            Me.columnFOD241Value = MyBase.Columns("FOD241Value")
            Me.columnFOD241cValue = MyBase.Columns("FOD241cValue")
            Me.columnMONOFODtrValue = MyBase.Columns("MONOFODtrValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFOD101 = MyBase.Columns.Add("FOD101", GetType(String))
            Me.columnFOD101c = MyBase.Columns.Add("FOD101c", GetType(String))
            Me.columnFOD121 = MyBase.Columns.Add("FOD121", GetType(String))
            Me.columnFOD121c = MyBase.Columns.Add("FOD121c", GetType(String))
            Me.columnFOD141 = MyBase.Columns.Add("FOD141", GetType(String))
            Me.columnFOD141c = MyBase.Columns.Add("FOD141c", GetType(String))
            Me.columnFOD151 = MyBase.Columns.Add("FOD151", GetType(String))
            Me.columnFOD151c = MyBase.Columns.Add("FOD151c", GetType(String))
            Me.columnFOD161 = MyBase.Columns.Add("FOD161", GetType(String))
            Me.columnFOD161c = MyBase.Columns.Add("FOD161c", GetType(String))
            Me.columnFOD171 = MyBase.Columns.Add("FOD171", GetType(String))
            Me.columnFOD171c = MyBase.Columns.Add("FOD171c", GetType(String))
            Me.columnFOD181 = MyBase.Columns.Add("FOD181", GetType(String))
            Me.columnFOD181c = MyBase.Columns.Add("FOD181c", GetType(String))
            Me.columnFOD181n7 = MyBase.Columns.Add("FOD181n7", GetType(String))
            Me.columnFOD181n9 = MyBase.Columns.Add("FOD181n9", GetType(String))
            Me.columnFOD201 = MyBase.Columns.Add("FOD201", GetType(String))
            Me.columnFOD201c = MyBase.Columns.Add("FOD201c", GetType(String))
            Me.columnFOD221 = MyBase.Columns.Add("FOD221", GetType(String))
            Me.columnFOD221c = MyBase.Columns.Add("FOD221c", GetType(String))
            Me.columnFOD221n11 = MyBase.Columns.Add("FOD221n11", GetType(String))
            Me.columnFOD221n9 = MyBase.Columns.Add("FOD221n9", GetType(String))
            Me.columnFOD241 = MyBase.Columns.Add("FOD241", GetType(String))
            Me.columnFOD241c = MyBase.Columns.Add("FOD241c", GetType(String))
            Me.columnMONOFODtr = MyBase.Columns.Add("MONOFODtr", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnFOD101Value = MyBase.Columns.Add("FOD101Value", GetType(Decimal))
            Me.columnFOD101cValue = MyBase.Columns.Add("FOD101cValue", GetType(Decimal))
            Me.columnFOD121Value = MyBase.Columns.Add("FOD121Value", GetType(Decimal))
            Me.columnFOD121cValue = MyBase.Columns.Add("FOD121cValue", GetType(Decimal))
            Me.columnFOD141Value = MyBase.Columns.Add("FOD141Value", GetType(Decimal))
            Me.columnFOD141cValue = MyBase.Columns.Add("FOD141cValue", GetType(Decimal))
            Me.columnFOD151Value = MyBase.Columns.Add("FOD151Value", GetType(Decimal))
            Me.columnFOD151cValue = MyBase.Columns.Add("FOD151cValue", GetType(Decimal))
            Me.columnFOD161Value = MyBase.Columns.Add("FOD161Value", GetType(Decimal))
            Me.columnFOD161cValue = MyBase.Columns.Add("FOD161cValue", GetType(Decimal))
            Me.columnFOD171Value = MyBase.Columns.Add("FOD171Value", GetType(Decimal))
            Me.columnFOD171cValue = MyBase.Columns.Add("FOD171cValue", GetType(Decimal))
            Me.columnFOD181Value = MyBase.Columns.Add("FOD181Value", GetType(Decimal))
            Me.columnFOD181cValue = MyBase.Columns.Add("FOD181cValue", GetType(Decimal))
            Me.columnFOD181n7Value = MyBase.Columns.Add("FOD181n7Value", GetType(Decimal))
            Me.columnFOD181n9Value = MyBase.Columns.Add("FOD181n9Value", GetType(Decimal))
            Me.columnFOD201Value = MyBase.Columns.Add("FOD201Value", GetType(Decimal))
            Me.columnFOD201cValue = MyBase.Columns.Add("FOD201cValue", GetType(Decimal))
            Me.columnFOD221Value = MyBase.Columns.Add("FOD221Value", GetType(Decimal))
            Me.columnFOD221cValue = MyBase.Columns.Add("FOD221cValue", GetType(Decimal))
            Me.columnFOD221n11Value = MyBase.Columns.Add("FOD221n11Value", GetType(Decimal))
            Me.columnFOD221n9Value = MyBase.Columns.Add("FOD221n9Value", GetType(Decimal))
            Me.columnFOD241Value = MyBase.Columns.Add("FOD241Value", GetType(Decimal))
            Me.columnFOD241cValue = MyBase.Columns.Add("FOD241cValue", GetType(Decimal))
            Me.columnMONOFODtrValue = MyBase.Columns.Add("MONOFODtrValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewMUFA_per_100gFoodRow() As MUFA_per_100gFoodRow
            Return CType(Me.NewRow,MUFA_per_100gFoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MUFA_per_100gFoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MUFA_per_100gFoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MUFA_per_100gFoodRowChanged(Me, New MUFA_per_100gFoodRowChangeEvent(CType(e.Row,MUFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MUFA_per_100gFoodRowChanging(Me, New MUFA_per_100gFoodRowChangeEvent(CType(e.Row,MUFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MUFA_per_100gFoodRowDeleted(Me, New MUFA_per_100gFoodRowChangeEvent(CType(e.Row,MUFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MUFA_per_100gFoodRowDeleting(Me, New MUFA_per_100gFoodRowChangeEvent(CType(e.Row,MUFA_per_100gFoodRow), e.Action))
        End Sub

        Public Sub RemoveMUFA_per_100gFoodRow(ByVal row As MUFA_per_100gFoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Nutrient_FootnotesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Nutrient_FootnotesRow)
        Private columnFoodId As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Nutrient_Footnotes"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Nutrient_FootnotesRow
            Get
                Return CType(Me.Rows(index),Nutrient_FootnotesRow)
            End Get
        End Property

        Public Event Nutrient_FootnotesRowChanging As Nutrient_FootnotesRowChangeEventHandler

        Public Event Nutrient_FootnotesRowChanged As Nutrient_FootnotesRowChangeEventHandler

        Public Event Nutrient_FootnotesRowDeleting As Nutrient_FootnotesRowChangeEventHandler

        Public Event Nutrient_FootnotesRowDeleted As Nutrient_FootnotesRowChangeEventHandler

        Public Overloads Sub AddNutrient_FootnotesRow(ByVal row As Nutrient_FootnotesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Nutrient_FootnotesDataTable = CType(MyBase.Clone,Nutrient_FootnotesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Nutrient_FootnotesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFoodId = MyBase.Columns("FoodId")
        End Sub

        Private Sub InitClass()
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
        End Sub

        Public Function NewNutrient_FootnotesRow() As Nutrient_FootnotesRow
            Return CType(Me.NewRow,Nutrient_FootnotesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nutrient_FootnotesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nutrient_FootnotesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Nutrient_FootnotesRowChanged(Me, New Nutrient_FootnotesRowChangeEvent(CType(e.Row,Nutrient_FootnotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Nutrient_FootnotesRowChanging(Me, New Nutrient_FootnotesRowChangeEvent(CType(e.Row,Nutrient_FootnotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Nutrient_FootnotesRowDeleted(Me, New Nutrient_FootnotesRowChangeEvent(CType(e.Row,Nutrient_FootnotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Nutrient_FootnotesRowDeleting(Me, New Nutrient_FootnotesRowChangeEvent(CType(e.Row,Nutrient_FootnotesRow), e.Action))
        End Sub

        Public Sub RemoveNutrient_FootnotesRow(ByVal row As Nutrient_FootnotesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class OFA_per_100gFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of OFA_per_100gFoodRow)
        Private columnFoodId As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "OFA_per_100gFood"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As OFA_per_100gFoodRow
            Get
                Return CType(Me.Rows(index),OFA_per_100gFoodRow)
            End Get
        End Property

        Public Event OFA_per_100gFoodRowChanging As OFA_per_100gFoodRowChangeEventHandler

        Public Event OFA_per_100gFoodRowChanged As OFA_per_100gFoodRowChangeEventHandler

        Public Event OFA_per_100gFoodRowDeleting As OFA_per_100gFoodRowChangeEventHandler

        Public Event OFA_per_100gFoodRowDeleted As OFA_per_100gFoodRowChangeEventHandler

        Public Overloads Sub AddOFA_per_100gFoodRow(ByVal row As OFA_per_100gFoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OFA_per_100gFoodDataTable = CType(MyBase.Clone,OFA_per_100gFoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OFA_per_100gFoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFoodId = MyBase.Columns("FoodId")
        End Sub

        Private Sub InitClass()
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
        End Sub

        Public Function NewOFA_per_100gFoodRow() As OFA_per_100gFoodRow
            Return CType(Me.NewRow,OFA_per_100gFoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OFA_per_100gFoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OFA_per_100gFoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OFA_per_100gFoodRowChanged(Me, New OFA_per_100gFoodRowChangeEvent(CType(e.Row,OFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OFA_per_100gFoodRowChanging(Me, New OFA_per_100gFoodRowChangeEvent(CType(e.Row,OFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OFA_per_100gFoodRowDeleted(Me, New OFA_per_100gFoodRowChangeEvent(CType(e.Row,OFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OFA_per_100gFoodRowDeleting(Me, New OFA_per_100gFoodRowChangeEvent(CType(e.Row,OFA_per_100gFoodRow), e.Action))
        End Sub

        Public Sub RemoveOFA_per_100gFoodRow(ByVal row As OFA_per_100gFoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Organic_AcidsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Organic_AcidsRow)
        Private columnFoodId As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Organic_Acids"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Organic_AcidsRow
            Get
                Return CType(Me.Rows(index),Organic_AcidsRow)
            End Get
        End Property

        Public Event Organic_AcidsRowChanging As Organic_AcidsRowChangeEventHandler

        Public Event Organic_AcidsRowChanged As Organic_AcidsRowChangeEventHandler

        Public Event Organic_AcidsRowDeleting As Organic_AcidsRowChangeEventHandler

        Public Event Organic_AcidsRowDeleted As Organic_AcidsRowChangeEventHandler

        Public Overloads Sub AddOrganic_AcidsRow(ByVal row As Organic_AcidsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Organic_AcidsDataTable = CType(MyBase.Clone,Organic_AcidsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Organic_AcidsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFoodId = MyBase.Columns("FoodId")
        End Sub

        Private Sub InitClass()
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
        End Sub

        Public Function NewOrganic_AcidsRow() As Organic_AcidsRow
            Return CType(Me.NewRow,Organic_AcidsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Organic_AcidsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Organic_AcidsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Organic_AcidsRowChanged(Me, New Organic_AcidsRowChangeEvent(CType(e.Row,Organic_AcidsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Organic_AcidsRowChanging(Me, New Organic_AcidsRowChangeEvent(CType(e.Row,Organic_AcidsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Organic_AcidsRowDeleted(Me, New Organic_AcidsRowChangeEvent(CType(e.Row,Organic_AcidsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Organic_AcidsRowDeleting(Me, New Organic_AcidsRowChangeEvent(CType(e.Row,Organic_AcidsRow), e.Action))
        End Sub

        Public Sub RemoveOrganic_AcidsRow(ByVal row As Organic_AcidsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PhytosterolsDataTable
        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnOtherCHOLandPHYTO As Global.System.Data.DataColumn

        Private columnTotalPHYTO As Global.System.Data.DataColumn

        Private columnBSITPHYTO As Global.System.Data.DataColumn

        Private columnPHYTO As Global.System.Data.DataColumn

        Private columnBRASPHYTO As Global.System.Data.DataColumn

        Private columnCAMPHYTO As Global.System.Data.DataColumn

        Private columnD5AVEN As Global.System.Data.DataColumn

        Private columnD7AVEN As Global.System.Data.DataColumn

        Private columnD7STIG As Global.System.Data.DataColumn

        Private columnSTIGPHYTO As Global.System.Data.DataColumn

        Private columnUserEntered As Global.System.Data.DataColumn

        Private columnOtherCHOLandPHYTOValue As Global.System.Data.DataColumn

        Private columnTotalPHYTOValue As Global.System.Data.DataColumn

        Private columnBSITPHYTOValue As Global.System.Data.DataColumn

        Private columnPHYTOValue As Global.System.Data.DataColumn

        Private columnBRASPHYTOValue As Global.System.Data.DataColumn

        Private columnCAMPHYTOValue As Global.System.Data.DataColumn

        Private columnD5AVENValue As Global.System.Data.DataColumn

        Private columnD7AVENValue As Global.System.Data.DataColumn

        Private columnD7STIGValue As Global.System.Data.DataColumn

        Private columnSTIGPHYTOValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Phytosterols"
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

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property OtherCHOLandPHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherCHOLandPHYTO
            End Get
        End Property

        Public ReadOnly Property TotalPHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPHYTO
            End Get
        End Property

        Public ReadOnly Property BSITPHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSITPHYTO
            End Get
        End Property

        Public ReadOnly Property PHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHYTO
            End Get
        End Property

        Public ReadOnly Property BRASPHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRASPHYTO
            End Get
        End Property

        Public ReadOnly Property CAMPHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMPHYTO
            End Get
        End Property

        Public ReadOnly Property D5AVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD5AVEN
            End Get
        End Property

        Public ReadOnly Property D7AVENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7AVEN
            End Get
        End Property

        Public ReadOnly Property D7STIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7STIG
            End Get
        End Property

        Public ReadOnly Property STIGPHYTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIGPHYTO
            End Get
        End Property

        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property

        Public ReadOnly Property OtherCHOLandPHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherCHOLandPHYTOValue
            End Get
        End Property

        Public ReadOnly Property TotalPHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPHYTOValue
            End Get
        End Property

        Public ReadOnly Property BSITPHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSITPHYTOValue
            End Get
        End Property

        Public ReadOnly Property PHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHYTOValue
            End Get
        End Property

        Public ReadOnly Property BRASPHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRASPHYTOValue
            End Get
        End Property

        Public ReadOnly Property CAMPHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAMPHYTOValue
            End Get
        End Property

        Public ReadOnly Property D5AVENValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD5AVENValue
            End Get
        End Property

        Public ReadOnly Property D7AVENValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7AVENValue
            End Get
        End Property

        Public ReadOnly Property D7STIGValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7STIGValue
            End Get
        End Property

        Public ReadOnly Property STIGPHYTOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTIGPHYTOValue
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PhytosterolsRow
            Get
                Return CType(Me.Rows(index),PhytosterolsRow)
            End Get
        End Property

        Public Event PhytosterolsRowChanging As PhytosterolsRowChangeEventHandler

        Public Event PhytosterolsRowChanged As PhytosterolsRowChangeEventHandler

        Public Overloads Sub AddPhytosterolsRow(ByVal row As PhytosterolsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PhytosterolsDataTable = CType(MyBase.Clone,PhytosterolsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PhytosterolsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnOtherCHOLandPHYTO = MyBase.Columns("OtherCHOLandPHYTO")
            Me.columnTotalPHYTO = MyBase.Columns("TotalPHYTO")
            Me.columnBSITPHYTO = MyBase.Columns("BSITPHYTO")
            Me.columnPHYTO = MyBase.Columns("PHYTO")
            Me.columnBRASPHYTO = MyBase.Columns("BRASPHYTO")
            Me.columnCAMPHYTO = MyBase.Columns("CAMPHYTO")
            Me.columnD5AVEN = MyBase.Columns("D5AVEN")
            Me.columnD7AVEN = MyBase.Columns("D7AVEN")
            Me.columnD7STIG = MyBase.Columns("D7STIG")
            Me.columnSTIGPHYTO = MyBase.Columns("STIGPHYTO")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnOtherCHOLandPHYTOValue = MyBase.Columns("OtherCHOLandPHYTOValue")
            Me.columnTotalPHYTOValue = MyBase.Columns("TotalPHYTOValue")
            Me.columnBSITPHYTOValue = MyBase.Columns("BSITPHYTOValue")
            Me.columnPHYTOValue = MyBase.Columns("PHYTOValue")
            Me.columnBRASPHYTOValue = MyBase.Columns("BRASPHYTOValue")
            Me.columnCAMPHYTOValue = MyBase.Columns("CAMPHYTOValue")
            Me.columnD5AVENValue = MyBase.Columns("D5AVENValue")
            Me.columnD7AVENValue = MyBase.Columns("D7AVENValue")
            Me.columnD7STIGValue = MyBase.Columns("D7STIGValue")
            Me.columnSTIGPHYTOValue = MyBase.Columns("STIGPHYTOValue")
        End Sub

        Private Sub InitClass()
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnOtherCHOLandPHYTO = MyBase.Columns.Add("OtherCHOLandPHYTO", GetType(String))
            Me.columnTotalPHYTO = MyBase.Columns.Add("TotalPHYTO", GetType(String))
            Me.columnBSITPHYTO = MyBase.Columns.Add("BSITPHYTO", GetType(String))
            Me.columnPHYTO = MyBase.Columns.Add("PHYTO", GetType(String))
            Me.columnBRASPHYTO = MyBase.Columns.Add("BRASPHYTO", GetType(String))
            Me.columnCAMPHYTO = MyBase.Columns.Add("CAMPHYTO", GetType(String))
            Me.columnD5AVEN = MyBase.Columns.Add("D5AVEN", GetType(String))
            Me.columnD7AVEN = MyBase.Columns.Add("D7AVEN", GetType(String))
            Me.columnD7STIG = MyBase.Columns.Add("D7STIG", GetType(String))
            Me.columnSTIGPHYTO = MyBase.Columns.Add("STIGPHYTO", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnOtherCHOLandPHYTOValue = MyBase.Columns.Add("OtherCHOLandPHYTOValue", GetType(Decimal))
            Me.columnTotalPHYTOValue = MyBase.Columns.Add("TotalPHYTOValue", GetType(Decimal))
            Me.columnBSITPHYTOValue = MyBase.Columns.Add("BSITPHYTOValue", GetType(Decimal))
            Me.columnPHYTOValue = MyBase.Columns.Add("PHYTOValue", GetType(Decimal))
            Me.columnBRASPHYTOValue = MyBase.Columns.Add("BRASPHYTOValue", GetType(Decimal))
            Me.columnCAMPHYTOValue = MyBase.Columns.Add("CAMPHYTOValue", GetType(Decimal))
            Me.columnD5AVENValue = MyBase.Columns.Add("D5AVENValue", GetType(Decimal))
            Me.columnD7AVENValue = MyBase.Columns.Add("D7AVENValue", GetType(Decimal))
            Me.columnD7STIGValue = MyBase.Columns.Add("D7STIGValue", GetType(Decimal))
            Me.columnSTIGPHYTOValue = MyBase.Columns.Add("STIGPHYTOValue", GetType(Decimal))
        End Sub

        Public Function NewPhytosterolsRow() As PhytosterolsRow
            Return CType(Me.NewRow,PhytosterolsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PhytosterolsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PhytosterolsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PhytosterolsRowChanged(Me, New PhytosterolsRowChangeEvent(CType(e.Row,PhytosterolsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PhytosterolsRowChanging(Me, New PhytosterolsRowChangeEvent(CType(e.Row,PhytosterolsRow), e.Action))
        End Sub
    End Class

    Partial Public Class ProximatesDataTable
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnWATER = MyBase.Columns("WATER")
            Me.columnTOTNIT = MyBase.Columns("TOTNIT")
            Me.columnPROT = MyBase.Columns("PROT")
            Me.columnFAT = MyBase.Columns("FAT")
            Me.columnCHO = MyBase.Columns("CHO")
            Me.columnKCALS = MyBase.Columns("KCALS")
            Me.columnKJ = MyBase.Columns("KJ")
            Me.columnSTAR = MyBase.Columns("STAR")
            Me.columnOLIGO = MyBase.Columns("OLIGO")
            Me.columnTOTSUG = MyBase.Columns("TOTSUG")
            Me.columnGLUC = MyBase.Columns("GLUC")
            Me.columnGALACT = MyBase.Columns("GALACT")
            Me.columnFRUCT = MyBase.Columns("FRUCT")
            Me.columnSUCR = MyBase.Columns("SUCR")
            Me.columnMALT = MyBase.Columns("MALT")
            Me.columnLACT = MyBase.Columns("LACT")
            Me.columnALCO = MyBase.Columns("ALCO")
            Me.columnENGFIB = MyBase.Columns("ENGFIB")
            Me.columnAOACFIB = MyBase.Columns("AOACFIB")
            Me.columnSATFAC = MyBase.Columns("SATFAC")
            Me.columnSATFOD = MyBase.Columns("SATFOD")
            Me.columnTOTn3PFAC = MyBase.Columns("TOTn3PFAC")
            Me.columnTOTn6PFAC = MyBase.Columns("TOTn6PFAC")
            Me.columnTOTn6PFOD = MyBase.Columns("TOTn6PFOD")
            Me.columnTOTn3PFOD = MyBase.Columns("TOTn3PFOD")
            Me.columnMONOFACc = MyBase.Columns("MONOFACc")
            Me.columnMONOFODc = MyBase.Columns("MONOFODc")
            Me.columnMONOFAC = MyBase.Columns("MONOFAC")
            Me.columnMONOFOD = MyBase.Columns("MONOFOD")
            Me.columnPOLYFAC = MyBase.Columns("POLYFAC")
            Me.columnPOLYFACc = MyBase.Columns("POLYFACc")
            Me.columnPOLYFODc = MyBase.Columns("POLYFODc")
            Me.columnPOLYFOD = MyBase.Columns("POLYFOD")
            Me.columnSATFACx6 = MyBase.Columns("SATFACx6")
            Me.columnSATFODx6 = MyBase.Columns("SATFODx6")
            Me.columnFACTRANS = MyBase.Columns("FACTRANS")
            Me.columnTOTBRFAC = MyBase.Columns("TOTBRFAC")
            Me.columnTOTBRFOD = MyBase.Columns("TOTBRFOD")
            Me.columnFODTRANS = MyBase.Columns("FODTRANS")
            Me.columnCHOL = MyBase.Columns("CHOL")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnWATERValue = MyBase.Columns("WATERValue")
            Me.columnTOTNITValue = MyBase.Columns("TOTNITValue")
            Me.columnPROTValue = MyBase.Columns("PROTValue")
            Me.columnFATValue = MyBase.Columns("FATValue")
            Me.columnCHOValue = MyBase.Columns("CHOValue")
            Me.columnKCALSValue = MyBase.Columns("KCALSValue")
            Me.columnKJValue = MyBase.Columns("KJValue")
            Me.columnSTARValue = MyBase.Columns("STARValue")
            Me.columnOLIGOValue = MyBase.Columns("OLIGOValue")
            Me.columnTOTSUGValue = MyBase.Columns("TOTSUGValue")
            Me.columnGLUCValue = MyBase.Columns("GLUCValue")
            Me.columnGALACTValue = MyBase.Columns("GALACTValue")
            Me.columnFRUCTValue = MyBase.Columns("FRUCTValue")
            Me.columnSUCRValue = MyBase.Columns("SUCRValue")
            Me.columnMALTValue = MyBase.Columns("MALTValue")
            Me.columnLACTValue = MyBase.Columns("LACTValue")
            Me.columnALCOValue = MyBase.Columns("ALCOValue")
            Me.columnENGFIBValue = MyBase.Columns("ENGFIBValue")
            Me.columnAOACFIBValue = MyBase.Columns("AOACFIBValue")
            Me.columnSATFACValue = MyBase.Columns("SATFACValue")
            Me.columnSATFODValue = MyBase.Columns("SATFODValue")
            Me.columnTOTn3PFACValue = MyBase.Columns("TOTn3PFACValue")
            Me.columnTOTn6PFACValue = MyBase.Columns("TOTn6PFACValue")
            Me.columnTOTn6PFODValue = MyBase.Columns("TOTn6PFODValue")
            Me.columnTOTn3PFODValue = MyBase.Columns("TOTn3PFODValue")
            Me.columnMONOFACcValue = MyBase.Columns("MONOFACcValue")
            Me.columnMONOFODcValue = MyBase.Columns("MONOFODcValue")
            Me.columnMONOFACValue = MyBase.Columns("MONOFACValue")
            Me.columnMONOFODValue = MyBase.Columns("MONOFODValue")
            Me.columnPOLYFACValue = MyBase.Columns("POLYFACValue")
            Me.columnPOLYFACcValue = MyBase.Columns("POLYFACcValue")
            Me.columnPOLYFODcValue = MyBase.Columns("POLYFODcValue")
            Me.columnPOLYFODValue = MyBase.Columns("POLYFODValue")
            Me.columnSATFACx6Value = MyBase.Columns("SATFACx6Value")
            Me.columnSATFODx6Value = MyBase.Columns("SATFODx6Value")
            Me.columnFACTRANSValue = MyBase.Columns("FACTRANSValue")
            Me.columnTOTBRFACValue = MyBase.Columns("TOTBRFACValue")
            Me.columnTOTBRFODValue = MyBase.Columns("TOTBRFODValue")
            Me.columnFODTRANSValue = MyBase.Columns("FODTRANSValue")
            Me.columnCHOLValue = MyBase.Columns("CHOLValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnWATER = MyBase.Columns.Add("WATER", GetType(String))
            Me.columnTOTNIT = MyBase.Columns.Add("TOTNIT", GetType(String))
            Me.columnPROT = MyBase.Columns.Add("PROT", GetType(String))
            Me.columnFAT = MyBase.Columns.Add("FAT", GetType(String))
            Me.columnCHO = MyBase.Columns.Add("CHO", GetType(String))
            Me.columnKCALS = MyBase.Columns.Add("KCALS", GetType(String))
            Me.columnKJ = MyBase.Columns.Add("KJ", GetType(String))
            Me.columnSTAR = MyBase.Columns.Add("STAR", GetType(String))
            Me.columnOLIGO = MyBase.Columns.Add("OLIGO", GetType(String))
            Me.columnTOTSUG = MyBase.Columns.Add("TOTSUG", GetType(String))
            Me.columnGLUC = MyBase.Columns.Add("GLUC", GetType(String))
            Me.columnGALACT = MyBase.Columns.Add("GALACT", GetType(String))
            Me.columnFRUCT = MyBase.Columns.Add("FRUCT", GetType(String))
            Me.columnSUCR = MyBase.Columns.Add("SUCR", GetType(String))
            Me.columnMALT = MyBase.Columns.Add("MALT", GetType(String))
            Me.columnLACT = MyBase.Columns.Add("LACT", GetType(String))
            Me.columnALCO = MyBase.Columns.Add("ALCO", GetType(String))
            Me.columnENGFIB = MyBase.Columns.Add("ENGFIB", GetType(String))
            Me.columnAOACFIB = MyBase.Columns.Add("AOACFIB", GetType(String))
            Me.columnSATFAC = MyBase.Columns.Add("SATFAC", GetType(String))
            Me.columnSATFOD = MyBase.Columns.Add("SATFOD", GetType(String))
            Me.columnTOTn3PFAC = MyBase.Columns.Add("TOTn3PFAC", GetType(String))
            Me.columnTOTn6PFAC = MyBase.Columns.Add("TOTn6PFAC", GetType(String))
            Me.columnTOTn6PFOD = MyBase.Columns.Add("TOTn6PFOD", GetType(String))
            Me.columnTOTn3PFOD = MyBase.Columns.Add("TOTn3PFOD", GetType(String))
            Me.columnMONOFACc = MyBase.Columns.Add("MONOFACc", GetType(String))
            Me.columnMONOFODc = MyBase.Columns.Add("MONOFODc", GetType(String))
            Me.columnMONOFAC = MyBase.Columns.Add("MONOFAC", GetType(String))
            Me.columnMONOFOD = MyBase.Columns.Add("MONOFOD", GetType(String))
            Me.columnPOLYFAC = MyBase.Columns.Add("POLYFAC", GetType(String))
            Me.columnPOLYFACc = MyBase.Columns.Add("POLYFACc", GetType(String))
            Me.columnPOLYFODc = MyBase.Columns.Add("POLYFODc", GetType(String))
            Me.columnPOLYFOD = MyBase.Columns.Add("POLYFOD", GetType(String))
            Me.columnSATFACx6 = MyBase.Columns.Add("SATFACx6", GetType(String))
            Me.columnSATFODx6 = MyBase.Columns.Add("SATFODx6", GetType(String))
            Me.columnFACTRANS = MyBase.Columns.Add("FACTRANS", GetType(String))
            Me.columnTOTBRFAC = MyBase.Columns.Add("TOTBRFAC", GetType(String))
            Me.columnTOTBRFOD = MyBase.Columns.Add("TOTBRFOD", GetType(String))
            Me.columnFODTRANS = MyBase.Columns.Add("FODTRANS", GetType(String))
            Me.columnCHOL = MyBase.Columns.Add("CHOL", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnWATERValue = MyBase.Columns.Add("WATERValue", GetType(Decimal))
            Me.columnTOTNITValue = MyBase.Columns.Add("TOTNITValue", GetType(Decimal))
            Me.columnPROTValue = MyBase.Columns.Add("PROTValue", GetType(Decimal))
            Me.columnFATValue = MyBase.Columns.Add("FATValue", GetType(Decimal))
            Me.columnCHOValue = MyBase.Columns.Add("CHOValue", GetType(Decimal))
            Me.columnKCALSValue = MyBase.Columns.Add("KCALSValue", GetType(Decimal))
            Me.columnKJValue = MyBase.Columns.Add("KJValue", GetType(Decimal))
            Me.columnSTARValue = MyBase.Columns.Add("STARValue", GetType(Decimal))
            Me.columnOLIGOValue = MyBase.Columns.Add("OLIGOValue", GetType(Decimal))
            Me.columnTOTSUGValue = MyBase.Columns.Add("TOTSUGValue", GetType(Decimal))
            Me.columnGLUCValue = MyBase.Columns.Add("GLUCValue", GetType(Decimal))
            Me.columnGALACTValue = MyBase.Columns.Add("GALACTValue", GetType(Decimal))
            Me.columnFRUCTValue = MyBase.Columns.Add("FRUCTValue", GetType(Decimal))
            Me.columnSUCRValue = MyBase.Columns.Add("SUCRValue", GetType(Decimal))
            Me.columnMALTValue = MyBase.Columns.Add("MALTValue", GetType(Decimal))
            Me.columnLACTValue = MyBase.Columns.Add("LACTValue", GetType(Decimal))
            Me.columnALCOValue = MyBase.Columns.Add("ALCOValue", GetType(Decimal))
            Me.columnENGFIBValue = MyBase.Columns.Add("ENGFIBValue", GetType(Decimal))
            Me.columnAOACFIBValue = MyBase.Columns.Add("AOACFIBValue", GetType(Decimal))
            Me.columnSATFACValue = MyBase.Columns.Add("SATFACValue", GetType(Decimal))
            Me.columnSATFODValue = MyBase.Columns.Add("SATFODValue", GetType(Decimal))
            Me.columnTOTn3PFACValue = MyBase.Columns.Add("TOTn3PFACValue", GetType(Decimal))
            Me.columnTOTn6PFACValue = MyBase.Columns.Add("TOTn6PFACValue", GetType(Decimal))
            Me.columnTOTn6PFODValue = MyBase.Columns.Add("TOTn6PFODValue", GetType(Decimal))
            Me.columnTOTn3PFODValue = MyBase.Columns.Add("TOTn3PFODValue", GetType(Decimal))
            Me.columnMONOFACcValue = MyBase.Columns.Add("MONOFACcValue", GetType(Decimal))
            Me.columnMONOFODcValue = MyBase.Columns.Add("MONOFODcValue", GetType(Decimal))
            Me.columnMONOFACValue = MyBase.Columns.Add("MONOFACValue", GetType(Decimal))
            Me.columnMONOFODValue = MyBase.Columns.Add("MONOFODValue", GetType(Decimal))
            Me.columnPOLYFACValue = MyBase.Columns.Add("POLYFACValue", GetType(Decimal))
            Me.columnPOLYFACcValue = MyBase.Columns.Add("POLYFACcValue", GetType(Decimal))
            Me.columnPOLYFODcValue = MyBase.Columns.Add("POLYFODcValue", GetType(Decimal))
            Me.columnPOLYFODValue = MyBase.Columns.Add("POLYFODValue", GetType(Decimal))
            Me.columnSATFACx6Value = MyBase.Columns.Add("SATFACx6Value", GetType(Decimal))
            Me.columnSATFODx6Value = MyBase.Columns.Add("SATFODx6Value", GetType(Decimal))
            Me.columnFACTRANSValue = MyBase.Columns.Add("FACTRANSValue", GetType(Decimal))
            Me.columnTOTBRFACValue = MyBase.Columns.Add("TOTBRFACValue", GetType(Decimal))
            Me.columnTOTBRFODValue = MyBase.Columns.Add("TOTBRFODValue", GetType(Decimal))
            Me.columnFODTRANSValue = MyBase.Columns.Add("FODTRANSValue", GetType(Decimal))
            Me.columnCHOLValue = MyBase.Columns.Add("CHOLValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewProximatesRow() As ProximatesRow
            Return CType(Me.NewRow,ProximatesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProximatesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProximatesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProximatesRowChanged(Me, New ProximatesRowChangeEvent(CType(e.Row,ProximatesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProximatesRowChanging(Me, New ProximatesRowChangeEvent(CType(e.Row,ProximatesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProximatesRowDeleted(Me, New ProximatesRowChangeEvent(CType(e.Row,ProximatesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProximatesRowDeleting(Me, New ProximatesRowChangeEvent(CType(e.Row,ProximatesRow), e.Action))
        End Sub

        Public Sub RemoveProximatesRow(ByVal row As ProximatesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PUFA_per_100gFADataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFAC163c As Global.System.Data.DataColumn

        Private columnFAC164 As Global.System.Data.DataColumn

        Private columnFAC182 As Global.System.Data.DataColumn

        Private columnFAC182cn6 As Global.System.Data.DataColumn

        Private columnFAC183 As Global.System.Data.DataColumn

        Private columnFAC183cn3 As Global.System.Data.DataColumn

        Private columnFAC183cn6 As Global.System.Data.DataColumn

        Private columnFAC184 As Global.System.Data.DataColumn

        Private columnFAC184cn3 As Global.System.Data.DataColumn

        Private columnFAC18poly As Global.System.Data.DataColumn

        Private columnFAC202 As Global.System.Data.DataColumn

        Private columnFAC202cn6 As Global.System.Data.DataColumn

        Private columnFAC203 As Global.System.Data.DataColumn

        Private columnFAC203cn6 As Global.System.Data.DataColumn

        Private columnFAC204 As Global.System.Data.DataColumn

        Private columnFAC204cn6 As Global.System.Data.DataColumn

        Private columnFAC205 As Global.System.Data.DataColumn

        Private columnFAC205cn3 As Global.System.Data.DataColumn

        Private columnFAC20poly As Global.System.Data.DataColumn

        Private columnFAC215 As Global.System.Data.DataColumn

        Private columnFAC215cn3 As Global.System.Data.DataColumn

        Private columnFAC222 As Global.System.Data.DataColumn

        Private columnFAC222cn6 As Global.System.Data.DataColumn

        Private columnFAC223cn6 As Global.System.Data.DataColumn

        Private columnFAC224 As Global.System.Data.DataColumn

        Private columnFAC224cn6 As Global.System.Data.DataColumn

        Private columnFAC225 As Global.System.Data.DataColumn

        Private columnFAC225cn3 As Global.System.Data.DataColumn

        Private columnFAC226 As Global.System.Data.DataColumn

        Private columnFAC226cn3 As Global.System.Data.DataColumn

        Private columnFAC22poly As Global.System.Data.DataColumn

        Private columnPOLYFACtr As Global.System.Data.DataColumn

        Private columnUserEntered As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PUFA_per_100gFA"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FAC163cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC163c
            End Get
        End Property

        Public ReadOnly Property FAC164Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC164
            End Get
        End Property

        Public ReadOnly Property FAC182Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC182
            End Get
        End Property

        Public ReadOnly Property FAC182cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC182cn6
            End Get
        End Property

        Public ReadOnly Property FAC183Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC183
            End Get
        End Property

        Public ReadOnly Property FAC183cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC183cn3
            End Get
        End Property

        Public ReadOnly Property FAC183cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC183cn6
            End Get
        End Property

        Public ReadOnly Property FAC184Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC184
            End Get
        End Property

        Public ReadOnly Property FAC184cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC184cn3
            End Get
        End Property

        Public ReadOnly Property FAC18polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC18poly
            End Get
        End Property

        Public ReadOnly Property FAC202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC202
            End Get
        End Property

        Public ReadOnly Property FAC202cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC202cn6
            End Get
        End Property

        Public ReadOnly Property FAC203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC203
            End Get
        End Property

        Public ReadOnly Property FAC203cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC203cn6
            End Get
        End Property

        Public ReadOnly Property FAC204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC204
            End Get
        End Property

        Public ReadOnly Property FAC204cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC204cn6
            End Get
        End Property

        Public ReadOnly Property FAC205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC205
            End Get
        End Property

        Public ReadOnly Property FAC205cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC205cn3
            End Get
        End Property

        Public ReadOnly Property FAC20polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC20poly
            End Get
        End Property

        Public ReadOnly Property FAC215Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC215
            End Get
        End Property

        Public ReadOnly Property FAC215cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC215cn3
            End Get
        End Property

        Public ReadOnly Property FAC222Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC222
            End Get
        End Property

        Public ReadOnly Property FAC222cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC222cn6
            End Get
        End Property

        Public ReadOnly Property FAC223cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC223cn6
            End Get
        End Property

        Public ReadOnly Property FAC224Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC224
            End Get
        End Property

        Public ReadOnly Property FAC224cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC224cn6
            End Get
        End Property

        Public ReadOnly Property FAC225Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC225
            End Get
        End Property

        Public ReadOnly Property FAC225cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC225cn3
            End Get
        End Property

        Public ReadOnly Property FAC226Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC226
            End Get
        End Property

        Public ReadOnly Property FAC226cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC226cn3
            End Get
        End Property

        Public ReadOnly Property FAC22polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC22poly
            End Get
        End Property

        Public ReadOnly Property POLYFACtrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFACtr
            End Get
        End Property

        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add(Placeholder.DecodeText("v{"), GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add(Placeholder.DecodeText("yPP[v["), GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC163c = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbFormFeed & "\"), GetType(String))
            Me.columnFAC164 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbVerticalTab), GetType(String))
            Me.columnFAC182 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbCr), GetType(String))
            Me.columnFAC182cn6 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC183 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed), GetType(String))
            Me.columnFAC183cn3 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC183cn6 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC184 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC184cn3 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC18poly = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & "OPSF"), GetType(String))
            Me.columnFAC202 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC202cn6 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbCr & "\Q" & vbTab), GetType(String))
            Me.columnFAC203 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC203cn6 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbFormFeed & "\Q" & vbTab), GetType(String))
            Me.columnFAC204 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC204cn6 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC205 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC205cn3 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbLf & "\Q" & vbFormFeed), GetType(String))
            Me.columnFAC20poly = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & "OPSF"), GetType(String))
            Me.columnFAC215 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC215cn3 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC222 = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbCr), GetType(String))
            Me.columnFAC222cn6 = MyBase.Columns.Add(Placeholder.DecodeText(""), GetType(String))
            Me.columnFAC223cn6 = MyBase.Columns.Add("FAC223cn6", GetType(String))
            Me.columnFAC224 = MyBase.Columns.Add("FAC224", GetType(String))
            Me.columnFAC224cn6 = MyBase.Columns.Add("FAC224cn6", GetType(String))
            Me.columnFAC225 = MyBase.Columns.Add("FAC225", GetType(String))
            Me.columnFAC225cn3 = MyBase.Columns.Add("FAC225cn3", GetType(String))
            Me.columnFAC226 = MyBase.Columns.Add("FAC226", GetType(String))
            Me.columnFAC226cn3 = MyBase.Columns.Add("FAC226cn3", GetType(String))
            Me.columnFAC22poly = MyBase.Columns.Add("FAC22poly", GetType(String))
            Me.columnPOLYFACtr = MyBase.Columns.Add("POLYFACtr", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add(Placeholder.DecodeText("jLZMzQKZMZ["), GetType(Boolean))
            Me.columnFAC163cValue = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbFormFeed & "\i^SJZ"), GetType(Decimal))
            Me.columnFAC164Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbVerticalTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC182Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbCr & "i^SJZ"), GetType(Decimal))
            Me.columnFAC182cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbCr & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC183Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed & "i^SJZ"), GetType(Decimal))
            Me.columnFAC183cn3Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed & "\Q" & vbFormFeed & "i^SJZ"), GetType(Decimal))
            Me.columnFAC183cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC184Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbVerticalTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC184cn3Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbVerticalTab & "\Q" & vbFormFeed & "i^SJZ"), GetType(Decimal))
            Me.columnFAC18polyValue = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & "OPSFi^SJZ"), GetType(Decimal))
            Me.columnFAC202Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbCr & "i^SJZ"), GetType(Decimal))
            Me.columnFAC202cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbCr & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC203Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbFormFeed & "i^SJZ"), GetType(Decimal))
            Me.columnFAC203cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbFormFeed & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC204Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbVerticalTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC204cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbVerticalTab & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC205Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbLf & "i^SJZ"), GetType(Decimal))
            Me.columnFAC205cn3Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbLf & "\Q" & vbFormFeed & "i^SJZ"), GetType(Decimal))
            Me.columnFAC20polyValue = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & "OPSFi^SJZ"), GetType(Decimal))
            Me.columnFAC215Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(14) & vbLf & "i^SJZ"), GetType(Decimal))
            Me.columnFAC215cn3Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & ChrW(14) & vbLf & "\Q" & vbFormFeed & "i^SJZ"), GetType(Decimal))
            Me.columnFAC222Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbCr & "i^SJZ"), GetType(Decimal))
            Me.columnFAC222cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbCr & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC223cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbFormFeed & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC224Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbVerticalTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC224cn6Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbVerticalTab & "\Q" & vbTab & "i^SJZ"), GetType(Decimal))
            Me.columnFAC225Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbLf & "i^SJZ"), GetType(String))
            Me.columnFAC225cn3Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbLf & "\Q" & vbFormFeed & "i^SJZ"), GetType(String))
            Me.columnFAC226Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbTab & "i^SJZ"), GetType(String))
            Me.columnFAC226cn3Value = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbTab & "\Q" & vbFormFeed & "i^SJZ"), GetType(String))
            Me.columnFAC22polyValue = MyBase.Columns.Add(Placeholder.DecodeText("y~|" & vbCr & vbCr & "OPSFi^SJZ"), GetType(String))
            Me.columnPOLYFACtrValue = MyBase.Columns.Add(Placeholder.DecodeText("opsfy~|KMi^SJZ"), GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PUFA_per_100gFARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PUFA_per_100gFARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PUFA_per_100gFARowChanged(Me, New PUFA_per_100gFARowChangeEvent(CType(e.Row,PUFA_per_100gFARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PUFA_per_100gFARowChanging(Me, New PUFA_per_100gFARowChangeEvent(CType(e.Row,PUFA_per_100gFARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PUFA_per_100gFARowDeleted(Me, New PUFA_per_100gFARowChangeEvent(CType(e.Row,PUFA_per_100gFARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PUFA_per_100gFARowDeleting(Me, New PUFA_per_100gFARowChangeEvent(CType(e.Row,PUFA_per_100gFARow), e.Action))
        End Sub

        Public Sub RemovePUFA_per_100gFARow(ByVal row As PUFA_per_100gFARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PUFA_per_100gFoodDataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFOD162 As Global.System.Data.DataColumn

        Private columnFOD162c As Global.System.Data.DataColumn

        Private columnFOD163 As Global.System.Data.DataColumn

        Private columnFOD164 As Global.System.Data.DataColumn

        Private columnFOD164c As Global.System.Data.DataColumn

        Private columnFOD16poly As Global.System.Data.DataColumn

        Private columnFOD182 As Global.System.Data.DataColumn

        Private columnFOD182cn6 As Global.System.Data.DataColumn

        Private columnFOD183 As Global.System.Data.DataColumn

        Private columnFOD183cn3 As Global.System.Data.DataColumn

        Private columnFOD183cn6 As Global.System.Data.DataColumn

        Private columnFOD184 As Global.System.Data.DataColumn

        Private columnFOD184cn3 As Global.System.Data.DataColumn

        Private columnFOD18poly As Global.System.Data.DataColumn

        Private columnFOD202 As Global.System.Data.DataColumn

        Private columnFOD202cn6 As Global.System.Data.DataColumn

        Private columnFOD203 As Global.System.Data.DataColumn

        Private columnFOD203cn6 As Global.System.Data.DataColumn

        Private columnFOD204 As Global.System.Data.DataColumn

        Private columnFOD204cn6 As Global.System.Data.DataColumn

        Private columnFOD205 As Global.System.Data.DataColumn

        Private columnFOD205cn3 As Global.System.Data.DataColumn

        Private columnFOD20poly As Global.System.Data.DataColumn

        Private columnFOD215 As Global.System.Data.DataColumn

        Private columnFOD215cn3 As Global.System.Data.DataColumn

        Private columnFOD222 As Global.System.Data.DataColumn

        Private columnFOD222cn6 As Global.System.Data.DataColumn

        Private columnFOD223cn6 As Global.System.Data.DataColumn

        Private columnFOD224 As Global.System.Data.DataColumn

        Private columnFOD224cn6 As Global.System.Data.DataColumn

        Private columnFOD225 As Global.System.Data.DataColumn

        Private columnFOD225cn3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PUFA_per_100gFood"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FOD162Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD162
            End Get
        End Property

        Public ReadOnly Property FOD162cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD162c
            End Get
        End Property

        Public ReadOnly Property FOD163Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD163
            End Get
        End Property

        Public ReadOnly Property FOD164Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD164
            End Get
        End Property

        Public ReadOnly Property FOD164cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD164c
            End Get
        End Property

        Public ReadOnly Property FOD16polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD16poly
            End Get
        End Property

        Public ReadOnly Property FOD182Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD182
            End Get
        End Property

        Public ReadOnly Property FOD182cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD182cn6
            End Get
        End Property

        Public ReadOnly Property FOD183Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD183
            End Get
        End Property

        Public ReadOnly Property FOD183cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD183cn3
            End Get
        End Property

        Public ReadOnly Property FOD183cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD183cn6
            End Get
        End Property

        Public ReadOnly Property FOD184Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD184
            End Get
        End Property

        Public ReadOnly Property FOD184cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD184cn3
            End Get
        End Property

        Public ReadOnly Property FOD18polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD18poly
            End Get
        End Property

        Public ReadOnly Property FOD202Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD202
            End Get
        End Property

        Public ReadOnly Property FOD202cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD202cn6
            End Get
        End Property

        Public ReadOnly Property FOD203Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD203
            End Get
        End Property

        Public ReadOnly Property FOD203cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD203cn6
            End Get
        End Property

        Public ReadOnly Property FOD204Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD204
            End Get
        End Property

        Public ReadOnly Property FOD204cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD204cn6
            End Get
        End Property

        Public ReadOnly Property FOD205Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD205
            End Get
        End Property

        Public ReadOnly Property FOD205cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD205cn3
            End Get
        End Property

        Public ReadOnly Property FOD20polyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD20poly
            End Get
        End Property

        Public ReadOnly Property FOD215Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD215
            End Get
        End Property

        Public ReadOnly Property FOD215cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD215cn3
            End Get
        End Property

        Public ReadOnly Property FOD222Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD222
            End Get
        End Property

        Public ReadOnly Property FOD222cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD222cn6
            End Get
        End Property

        Public ReadOnly Property FOD223cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD223cn6
            End Get
        End Property

        Public ReadOnly Property FOD224Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD224
            End Get
        End Property

        Public ReadOnly Property FOD224cn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD224cn6
            End Get
        End Property

        Public ReadOnly Property FOD225Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD225
            End Get
        End Property

        Public ReadOnly Property FOD225cn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD225cn3
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFOD162 = MyBase.Columns("FOD162")
            Me.columnFOD162c = MyBase.Columns("FOD162c")
            Me.columnFOD163 = MyBase.Columns("FOD163")
            Me.columnFOD164 = MyBase.Columns("FOD164")
            Me.columnFOD164c = MyBase.Columns("FOD164c")
            Me.columnFOD16poly = MyBase.Columns("FOD16poly")
            Me.columnFOD182 = MyBase.Columns("FOD182")
            Me.columnFOD182cn6 = MyBase.Columns("FOD182cn6")
            Me.columnFOD183 = MyBase.Columns("FOD183")
            Me.columnFOD183cn3 = MyBase.Columns("FOD183cn3")
            Me.columnFOD183cn6 = MyBase.Columns("FOD183cn6")
            Me.columnFOD184 = MyBase.Columns("FOD184")
            Me.columnFOD184cn3 = MyBase.Columns("FOD184cn3")
            Me.columnFOD18poly = MyBase.Columns("FOD18poly")
            Me.columnFOD202 = MyBase.Columns("FOD202")
            Me.columnFOD202cn6 = MyBase.Columns("FOD202cn6")
            Me.columnFOD203 = MyBase.Columns("FOD203")
            Me.columnFOD203cn6 = MyBase.Columns("FOD203cn6")
            Me.columnFOD204 = MyBase.Columns("FOD204")
            Me.columnFOD204cn6 = MyBase.Columns("FOD204cn6")
            Me.columnFOD205 = MyBase.Columns("FOD205")
            Me.columnFOD205cn3 = MyBase.Columns("FOD205cn3")
            Me.columnFOD20poly = MyBase.Columns("FOD20poly")
            Me.columnFOD215 = MyBase.Columns("FOD215")
            Me.columnFOD215cn3 = MyBase.Columns("FOD215cn3")
            Me.columnFOD222 = MyBase.Columns("FOD222")
            Me.columnFOD222cn6 = MyBase.Columns("FOD222cn6")
            Me.columnFOD223cn6 = MyBase.Columns("FOD223cn6")
            Me.columnFOD224 = MyBase.Columns("FOD224")
            Me.columnFOD224cn6 = MyBase.Columns("FOD224cn6")
            Me.columnFOD225 = MyBase.Columns("FOD225")
            Me.columnFOD225cn3 = MyBase.Columns("FOD225cn3")
            Me.columnFOD226 = MyBase.Columns("FOD226")
            Me.columnFOD226cn3 = MyBase.Columns("FOD226cn3")
            Me.columnFOD22poly = MyBase.Columns("FOD22poly")
            Me.columnPOLYFODtr = MyBase.Columns("POLYFODtr")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnFOD162Value = MyBase.Columns("FOD162Value")
            Me.columnFOD162cValue = MyBase.Columns("FOD162cValue")
            Me.columnFOD163Value = MyBase.Columns("FOD163Value")
            Me.columnFOD164Value = MyBase.Columns("FOD164Value")
            Me.columnFOD164cValue = MyBase.Columns("FOD164cValue")
            Me.columnFOD16polyValue = MyBase.Columns("FOD16polyValue")
            Me.columnFOD182Value = MyBase.Columns("FOD182Value")
            Me.columnFOD182cn6Value = MyBase.Columns("FOD182cn6Value")
            Me.columnFOD183Value = MyBase.Columns("FOD183Value")
            Me.columnFOD183cn3Value = MyBase.Columns("FOD183cn3Value")
            Me.columnFOD183cn6Value = MyBase.Columns("FOD183cn6Value")
            Me.columnFOD184Value = MyBase.Columns("FOD184Value")
            Me.columnFOD184cn3Value = MyBase.Columns("FOD184cn3Value")
            Me.columnFOD18polyValue = MyBase.Columns("FOD18polyValue")
            Me.columnFOD202Value = MyBase.Columns("FOD202Value")
            Me.columnFOD202cn6Value = MyBase.Columns("FOD202cn6Value")
            Me.columnFOD203Value = MyBase.Columns("FOD203Value")
            Me.columnFOD203cn6Value = MyBase.Columns("FOD203cn6Value")
            Me.columnFOD204Value = MyBase.Columns("FOD204Value")
            Me.columnFOD204cn6Value = MyBase.Columns("FOD204cn6Value")
            Me.columnFOD205Value = MyBase.Columns("FOD205Value")
            Me.columnFOD205cn3Value = MyBase.Columns("FOD205cn3Value")
            Me.columnFOD20polyValue = MyBase.Columns("FOD20polyValue")
            Me.columnFOD215Value = MyBase.Columns("FOD215Value")
            Me.columnFOD215cn3Value = MyBase.Columns("FOD215cn3Value")
            Me.columnFOD222Value = MyBase.Columns("FOD222Value")
            Me.columnFOD222cn6Value = MyBase.Columns("FOD222cn6Value")
            Me.columnFOD223cn6Value = MyBase.Columns("FOD223cn6Value")
            Me.columnFOD224Value = MyBase.Columns("FOD224Value")
            Me.columnFOD224cn6Value = MyBase.Columns("FOD224cn6Value")
            Me.columnFOD225Value = MyBase.Columns("FOD225Value")
            Me.columnFOD225cn3Value = MyBase.Columns("FOD225cn3Value")
            Me.columnFOD226Value = MyBase.Columns("FOD226Value")
            Me.columnFOD226cn3Value = MyBase.Columns("FOD226cn3Value")
            Me.columnFOD22polyValue = MyBase.Columns("FOD22polyValue")
            Me.columnPOLYFODtrValue = MyBase.Columns("POLYFODtrValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFOD162 = MyBase.Columns.Add("FOD162", GetType(String))
            Me.columnFOD162c = MyBase.Columns.Add("FOD162c", GetType(String))
            Me.columnFOD163 = MyBase.Columns.Add("FOD163", GetType(String))
            Me.columnFOD164 = MyBase.Columns.Add("FOD164", GetType(String))
            Me.columnFOD164c = MyBase.Columns.Add("FOD164c", GetType(String))
            Me.columnFOD16poly = MyBase.Columns.Add("FOD16poly", GetType(String))
            Me.columnFOD182 = MyBase.Columns.Add("FOD182", GetType(String))
            Me.columnFOD182cn6 = MyBase.Columns.Add("FOD182cn6", GetType(String))
            Me.columnFOD183 = MyBase.Columns.Add("FOD183", GetType(String))
            Me.columnFOD183cn3 = MyBase.Columns.Add("FOD183cn3", GetType(String))
            Me.columnFOD183cn6 = MyBase.Columns.Add("FOD183cn6", GetType(String))
            Me.columnFOD184 = MyBase.Columns.Add("FOD184", GetType(String))
            Me.columnFOD184cn3 = MyBase.Columns.Add("FOD184cn3", GetType(String))
            Me.columnFOD18poly = MyBase.Columns.Add("FOD18poly", GetType(String))
            Me.columnFOD202 = MyBase.Columns.Add("FOD202", GetType(String))
            Me.columnFOD202cn6 = MyBase.Columns.Add("FOD202cn6", GetType(String))
            Me.columnFOD203 = MyBase.Columns.Add("FOD203", GetType(String))
            Me.columnFOD203cn6 = MyBase.Columns.Add("FOD203cn6", GetType(String))
            Me.columnFOD204 = MyBase.Columns.Add("FOD204", GetType(String))
            Me.columnFOD204cn6 = MyBase.Columns.Add("FOD204cn6", GetType(String))
            Me.columnFOD205 = MyBase.Columns.Add("FOD205", GetType(String))
            Me.columnFOD205cn3 = MyBase.Columns.Add("FOD205cn3", GetType(String))
            Me.columnFOD20poly = MyBase.Columns.Add("FOD20poly", GetType(String))
            Me.columnFOD215 = MyBase.Columns.Add("FOD215", GetType(String))
            Me.columnFOD215cn3 = MyBase.Columns.Add("FOD215cn3", GetType(String))
            Me.columnFOD222 = MyBase.Columns.Add("FOD222", GetType(String))
            Me.columnFOD222cn6 = MyBase.Columns.Add("FOD222cn6", GetType(String))
            Me.columnFOD223cn6 = MyBase.Columns.Add("FOD223cn6", GetType(String))
            Me.columnFOD224 = MyBase.Columns.Add("FOD224", GetType(String))
            Me.columnFOD224cn6 = MyBase.Columns.Add("FOD224cn6", GetType(String))
            Me.columnFOD225 = MyBase.Columns.Add("FOD225", GetType(String))
            Me.columnFOD225cn3 = MyBase.Columns.Add("FOD225cn3", GetType(String))
            Me.columnFOD226 = MyBase.Columns.Add("FOD226", GetType(String))
            Me.columnFOD226cn3 = MyBase.Columns.Add("FOD226cn3", GetType(String))
            Me.columnFOD22poly = MyBase.Columns.Add("FOD22poly", GetType(String))
            Me.columnPOLYFODtr = MyBase.Columns.Add("POLYFODtr", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnFOD162Value = MyBase.Columns.Add("FOD162Value", GetType(Decimal))
            Me.columnFOD162cValue = MyBase.Columns.Add("FOD162cValue", GetType(Decimal))
            Me.columnFOD163Value = MyBase.Columns.Add("FOD163Value", GetType(Decimal))
            Me.columnFOD164Value = MyBase.Columns.Add("FOD164Value", GetType(Decimal))
            Me.columnFOD164cValue = MyBase.Columns.Add("FOD164cValue", GetType(Decimal))
            Me.columnFOD16polyValue = MyBase.Columns.Add("FOD16polyValue", GetType(Decimal))
            Me.columnFOD182Value = MyBase.Columns.Add("FOD182Value", GetType(Decimal))
            Me.columnFOD182cn6Value = MyBase.Columns.Add("FOD182cn6Value", GetType(Decimal))
            Me.columnFOD183Value = MyBase.Columns.Add("FOD183Value", GetType(Decimal))
            Me.columnFOD183cn3Value = MyBase.Columns.Add("FOD183cn3Value", GetType(Decimal))
            Me.columnFOD183cn6Value = MyBase.Columns.Add("FOD183cn6Value", GetType(Decimal))
            Me.columnFOD184Value = MyBase.Columns.Add("FOD184Value", GetType(Decimal))
            Me.columnFOD184cn3Value = MyBase.Columns.Add("FOD184cn3Value", GetType(Decimal))
            Me.columnFOD18polyValue = MyBase.Columns.Add("FOD18polyValue", GetType(Decimal))
            Me.columnFOD202Value = MyBase.Columns.Add("FOD202Value", GetType(Decimal))
            Me.columnFOD202cn6Value = MyBase.Columns.Add("FOD202cn6Value", GetType(Decimal))
            Me.columnFOD203Value = MyBase.Columns.Add("FOD203Value", GetType(Decimal))
            Me.columnFOD203cn6Value = MyBase.Columns.Add("FOD203cn6Value", GetType(Decimal))
            Me.columnFOD204Value = MyBase.Columns.Add("FOD204Value", GetType(Decimal))
            Me.columnFOD204cn6Value = MyBase.Columns.Add("FOD204cn6Value", GetType(Decimal))
            Me.columnFOD205Value = MyBase.Columns.Add("FOD205Value", GetType(Decimal))
            Me.columnFOD205cn3Value = MyBase.Columns.Add("FOD205cn3Value", GetType(Decimal))
            Me.columnFOD20polyValue = MyBase.Columns.Add("FOD20polyValue", GetType(Decimal))
            Me.columnFOD215Value = MyBase.Columns.Add("FOD215Value", GetType(Decimal))
            Me.columnFOD215cn3Value = MyBase.Columns.Add("FOD215cn3Value", GetType(Decimal))
            Me.columnFOD222Value = MyBase.Columns.Add("FOD222Value", GetType(Decimal))
            Me.columnFOD222cn6Value = MyBase.Columns.Add("FOD222cn6Value", GetType(Decimal))
            Me.columnFOD223cn6Value = MyBase.Columns.Add("FOD223cn6Value", GetType(Decimal))
            Me.columnFOD224Value = MyBase.Columns.Add("FOD224Value", GetType(Decimal))
            Me.columnFOD224cn6Value = MyBase.Columns.Add("FOD224cn6Value", GetType(Decimal))
            Me.columnFOD225Value = MyBase.Columns.Add("FOD225Value", GetType(Decimal))
            Me.columnFOD225cn3Value = MyBase.Columns.Add("FOD225cn3Value", GetType(Decimal))
            Me.columnFOD226Value = MyBase.Columns.Add("FOD226Value", GetType(Decimal))
            Me.columnFOD226cn3Value = MyBase.Columns.Add("FOD226cn3Value", GetType(Decimal))
            Me.columnFOD22polyValue = MyBase.Columns.Add("FOD22polyValue", GetType(Decimal))
            Me.columnPOLYFODtrValue = MyBase.Columns.Add("POLYFODtrValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewPUFA_per_100gFoodRow() As PUFA_per_100gFoodRow
            Return CType(Me.NewRow,PUFA_per_100gFoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PUFA_per_100gFoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PUFA_per_100gFoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PUFA_per_100gFoodRowChanged(Me, New PUFA_per_100gFoodRowChangeEvent(CType(e.Row,PUFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PUFA_per_100gFoodRowChanging(Me, New PUFA_per_100gFoodRowChangeEvent(CType(e.Row,PUFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PUFA_per_100gFoodRowDeleted(Me, New PUFA_per_100gFoodRowChangeEvent(CType(e.Row,PUFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PUFA_per_100gFoodRowDeleting(Me, New PUFA_per_100gFoodRowChangeEvent(CType(e.Row,PUFA_per_100gFoodRow), e.Action))
        End Sub

        Public Sub RemovePUFA_per_100gFoodRow(ByVal row As PUFA_per_100gFoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SFA_per_100gFADataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFAC40 As Global.System.Data.DataColumn

        Private columnFAC60 As Global.System.Data.DataColumn

        Private columnFAC80 As Global.System.Data.DataColumn

        Private columnFAC100 As Global.System.Data.DataColumn

        Private columnFAC110xb As Global.System.Data.DataColumn

        Private columnFAC120 As Global.System.Data.DataColumn

        Private columnFAC120xb As Global.System.Data.DataColumn

        Private columnFAC130xb As Global.System.Data.DataColumn

        Private columnFAC140 As Global.System.Data.DataColumn

        Private columnFAC140xb As Global.System.Data.DataColumn

        Private columnFAC150 As Global.System.Data.DataColumn

        Private columnFAC150xb As Global.System.Data.DataColumn

        Private columnFAC160 As Global.System.Data.DataColumn

        Private columnFAC160xb As Global.System.Data.DataColumn

        Private columnFAC170 As Global.System.Data.DataColumn

        Private columnFAC170xb As Global.System.Data.DataColumn

        Private columnFAC180 As Global.System.Data.DataColumn

        Private columnFAC180xb As Global.System.Data.DataColumn

        Private columnFAC200 As Global.System.Data.DataColumn

        Private columnFAC200xb As Global.System.Data.DataColumn

        Private columnFAC220 As Global.System.Data.DataColumn

        Private columnFAC220xb As Global.System.Data.DataColumn

        Private columnFAC240 As Global.System.Data.DataColumn

        Private columnFAC240xb As Global.System.Data.DataColumn

        Private columnFAC250xb As Global.System.Data.DataColumn

        Private columnUserEntered As Global.System.Data.DataColumn

        Private columnFAC40Value As Global.System.Data.DataColumn

        Private columnFAC100Value As Global.System.Data.DataColumn

        Private columnFAC60Value As Global.System.Data.DataColumn

        Private columnFAC80Value As Global.System.Data.DataColumn

        Private columnFAC110xbValue As Global.System.Data.DataColumn

        Private columnFAC120Value As Global.System.Data.DataColumn

        Private columnFAC120xbValue As Global.System.Data.DataColumn

        Private columnFAC130xbValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SFA_per_100gFA"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FAC40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC40
            End Get
        End Property

        Public ReadOnly Property FAC60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC60
            End Get
        End Property

        Public ReadOnly Property FAC80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC80
            End Get
        End Property

        Public ReadOnly Property FAC100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC100
            End Get
        End Property

        Public ReadOnly Property FAC110xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC110xb
            End Get
        End Property

        Public ReadOnly Property FAC120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC120
            End Get
        End Property

        Public ReadOnly Property FAC120xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC120xb
            End Get
        End Property

        Public ReadOnly Property FAC130xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC130xb
            End Get
        End Property

        Public ReadOnly Property FAC140Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC140
            End Get
        End Property

        Public ReadOnly Property FAC140xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC140xb
            End Get
        End Property

        Public ReadOnly Property FAC150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC150
            End Get
        End Property

        Public ReadOnly Property FAC150xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC150xb
            End Get
        End Property

        Public ReadOnly Property FAC160Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC160
            End Get
        End Property

        Public ReadOnly Property FAC160xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC160xb
            End Get
        End Property

        Public ReadOnly Property FAC170Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC170
            End Get
        End Property

        Public ReadOnly Property FAC170xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC170xb
            End Get
        End Property

        Public ReadOnly Property FAC180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC180
            End Get
        End Property

        Public ReadOnly Property FAC180xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC180xb
            End Get
        End Property

        Public ReadOnly Property FAC200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC200
            End Get
        End Property

        Public ReadOnly Property FAC200xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC200xb
            End Get
        End Property

        Public ReadOnly Property FAC220Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC220
            End Get
        End Property

        Public ReadOnly Property FAC220xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC220xb
            End Get
        End Property

        Public ReadOnly Property FAC240Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC240
            End Get
        End Property

        Public ReadOnly Property FAC240xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC240xb
            End Get
        End Property

        Public ReadOnly Property FAC250xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC250xb
            End Get
        End Property

        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property

        Public ReadOnly Property FAC40ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC40Value
            End Get
        End Property

        Public ReadOnly Property FAC100ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC100Value
            End Get
        End Property

        Public ReadOnly Property FAC60ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC60Value
            End Get
        End Property

        Public ReadOnly Property FAC80ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC80Value
            End Get
        End Property

        Public ReadOnly Property FAC110xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC110xbValue
            End Get
        End Property

        Public ReadOnly Property FAC120ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC120Value
            End Get
        End Property

        Public ReadOnly Property FAC120xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC120xbValue
            End Get
        End Property

        Public ReadOnly Property FAC130xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAC130xbValue
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFAC40 = MyBase.Columns("FAC40")
            Me.columnFAC60 = MyBase.Columns("FAC60")
            Me.columnFAC80 = MyBase.Columns("FAC80")
            Me.columnFAC100 = MyBase.Columns("FAC100")
            Me.columnFAC110xb = MyBase.Columns("FAC110xb")
            Me.columnFAC120 = MyBase.Columns("FAC120")
            Me.columnFAC120xb = MyBase.Columns("FAC120xb")
            Me.columnFAC130xb = MyBase.Columns("FAC130xb")
            Me.columnFAC140 = MyBase.Columns("FAC140")
            Me.columnFAC140xb = MyBase.Columns("FAC140xb")
            Me.columnFAC150 = MyBase.Columns("FAC150")
            Me.columnFAC150xb = MyBase.Columns("FAC150xb")
            Me.columnFAC160 = MyBase.Columns("FAC160")
            Me.columnFAC160xb = MyBase.Columns("FAC160xb")
            Me.columnFAC170 = MyBase.Columns("FAC170")
            Me.columnFAC170xb = MyBase.Columns("FAC170xb")
            Me.columnFAC180 = MyBase.Columns("FAC180")
            Me.columnFAC180xb = MyBase.Columns("FAC180xb")
            Me.columnFAC200 = MyBase.Columns("FAC200")
            Me.columnFAC200xb = MyBase.Columns("FAC200xb")
            Me.columnFAC220 = MyBase.Columns("FAC220")
            Me.columnFAC220xb = MyBase.Columns("FAC220xb")
            Me.columnFAC240 = MyBase.Columns("FAC240")
            Me.columnFAC240xb = MyBase.Columns("FAC240xb")
            Me.columnFAC250xb = MyBase.Columns("FAC250xb")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnFAC40Value = MyBase.Columns("FAC40Value")
            Me.columnFAC100Value = MyBase.Columns("FAC100Value")
            Me.columnFAC60Value = MyBase.Columns("FAC60Value")
            Me.columnFAC80Value = MyBase.Columns("FAC80Value")
            Me.columnFAC110xbValue = MyBase.Columns("FAC110xbValue")
            Me.columnFAC120Value = MyBase.Columns("FAC120Value")
            Me.columnFAC120xbValue = MyBase.Columns("FAC120xbValue")
            Me.columnFAC130xbValue = MyBase.Columns("FAC130xbValue")
            Me.columnFAC140Value = MyBase.Columns("FAC140Value")
            Me.columnFAC140xbValue = MyBase.Columns("FAC140xbValue")
            Me.columnFAC150Value = MyBase.Columns("FAC150Value")
            Me.columnFAC150xbValue = MyBase.Columns("FAC150xbValue")
            Me.columnFAC160Value = MyBase.Columns("FAC160Value")
            Me.columnFAC160xbValue = MyBase.Columns("FAC160xbValue")
            Me.columnFAC170Value = MyBase.Columns("FAC170Value")
            Me.columnFAC170xbValue = MyBase.Columns("FAC170xbValue")
            Me.columnFAC180Value = MyBase.Columns("FAC180Value")
            Me.columnFAC180xbValue = MyBase.Columns("FAC180xbValue")
            Me.columnFAC200Value = MyBase.Columns("FAC200Value")
            Me.columnFAC200xbValue = MyBase.Columns("FAC200xbValue")
            Me.columnFAC220Value = MyBase.Columns("FAC220Value")
            Me.columnFAC220xbValue = MyBase.Columns("FAC220xbValue")
            Me.columnFAC240Value = MyBase.Columns("FAC240Value")
            Me.columnFAC240xbValue = MyBase.Columns("FAC240xbValue")
            Me.columnFAC250xbValue = MyBase.Columns("FAC250xbValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFAC40 = MyBase.Columns.Add("FAC40", GetType(String))
            Me.columnFAC60 = MyBase.Columns.Add("FAC60", GetType(String))
            Me.columnFAC80 = MyBase.Columns.Add("FAC80", GetType(String))
            Me.columnFAC100 = MyBase.Columns.Add("FAC100", GetType(String))
            Me.columnFAC110xb = MyBase.Columns.Add("FAC110xb", GetType(String))
            Me.columnFAC120 = MyBase.Columns.Add("FAC120", GetType(String))
            Me.columnFAC120xb = MyBase.Columns.Add("FAC120xb", GetType(String))
            Me.columnFAC130xb = MyBase.Columns.Add("FAC130xb", GetType(String))
            Me.columnFAC140 = MyBase.Columns.Add("FAC140", GetType(String))
            Me.columnFAC140xb = MyBase.Columns.Add("FAC140xb", GetType(String))
            Me.columnFAC150 = MyBase.Columns.Add("FAC150", GetType(String))
            Me.columnFAC150xb = MyBase.Columns.Add("FAC150xb", GetType(String))
            Me.columnFAC160 = MyBase.Columns.Add("FAC160", GetType(String))
            Me.columnFAC160xb = MyBase.Columns.Add("FAC160xb", GetType(String))
            Me.columnFAC170 = MyBase.Columns.Add("FAC170", GetType(String))
            Me.columnFAC170xb = MyBase.Columns.Add("FAC170xb", GetType(String))
            Me.columnFAC180 = MyBase.Columns.Add("FAC180", GetType(String))
            Me.columnFAC180xb = MyBase.Columns.Add("FAC180xb", GetType(String))
            Me.columnFAC200 = MyBase.Columns.Add("FAC200", GetType(String))
            Me.columnFAC200xb = MyBase.Columns.Add("FAC200xb", GetType(String))
            Me.columnFAC220 = MyBase.Columns.Add("FAC220", GetType(String))
            Me.columnFAC220xb = MyBase.Columns.Add("FAC220xb", GetType(String))
            Me.columnFAC240 = MyBase.Columns.Add("FAC240", GetType(String))
            Me.columnFAC240xb = MyBase.Columns.Add("FAC240xb", GetType(String))
            Me.columnFAC250xb = MyBase.Columns.Add("FAC250xb", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnFAC40Value = MyBase.Columns.Add("FAC40Value", GetType(Decimal))
            Me.columnFAC100Value = MyBase.Columns.Add("FAC100Value", GetType(Decimal))
            Me.columnFAC60Value = MyBase.Columns.Add("FAC60Value", GetType(Decimal))
            Me.columnFAC80Value = MyBase.Columns.Add("FAC80Value", GetType(Decimal))
            Me.columnFAC110xbValue = MyBase.Columns.Add("FAC110xbValue", GetType(Decimal))
            Me.columnFAC120Value = MyBase.Columns.Add("FAC120Value", GetType(Decimal))
            Me.columnFAC120xbValue = MyBase.Columns.Add("FAC120xbValue", GetType(Decimal))
            Me.columnFAC130xbValue = MyBase.Columns.Add("FAC130xbValue", GetType(Decimal))
            Me.columnFAC140Value = MyBase.Columns.Add("FAC140Value", GetType(Decimal))
            Me.columnFAC140xbValue = MyBase.Columns.Add("FAC140xbValue", GetType(Decimal))
            Me.columnFAC150Value = MyBase.Columns.Add("FAC150Value", GetType(Decimal))
            Me.columnFAC150xbValue = MyBase.Columns.Add("FAC150xbValue", GetType(Decimal))
            Me.columnFAC160Value = MyBase.Columns.Add("FAC160Value", GetType(Decimal))
            Me.columnFAC160xbValue = MyBase.Columns.Add("FAC160xbValue", GetType(Decimal))
            Me.columnFAC170Value = MyBase.Columns.Add("FAC170Value", GetType(Decimal))
            Me.columnFAC170xbValue = MyBase.Columns.Add("FAC170xbValue", GetType(Decimal))
            Me.columnFAC180Value = MyBase.Columns.Add("FAC180Value", GetType(Decimal))
            Me.columnFAC180xbValue = MyBase.Columns.Add("FAC180xbValue", GetType(Decimal))
            Me.columnFAC200Value = MyBase.Columns.Add("FAC200Value", GetType(Decimal))
            Me.columnFAC200xbValue = MyBase.Columns.Add("FAC200xbValue", GetType(Decimal))
            Me.columnFAC220Value = MyBase.Columns.Add("FAC220Value", GetType(Decimal))
            Me.columnFAC220xbValue = MyBase.Columns.Add("FAC220xbValue", GetType(Decimal))
            Me.columnFAC240Value = MyBase.Columns.Add("FAC240Value", GetType(Decimal))
            Me.columnFAC240xbValue = MyBase.Columns.Add("FAC240xbValue", GetType(Decimal))
            Me.columnFAC250xbValue = MyBase.Columns.Add("FAC250xbValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewSFA_per_100gFARow() As SFA_per_100gFARow
            Return CType(Me.NewRow,SFA_per_100gFARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SFA_per_100gFARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SFA_per_100gFARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SFA_per_100gFARowChanged(Me, New SFA_per_100gFARowChangeEvent(CType(e.Row,SFA_per_100gFARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SFA_per_100gFARowChanging(Me, New SFA_per_100gFARowChangeEvent(CType(e.Row,SFA_per_100gFARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SFA_per_100gFARowDeleted(Me, New SFA_per_100gFARowChangeEvent(CType(e.Row,SFA_per_100gFARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SFA_per_100gFARowDeleting(Me, New SFA_per_100gFARowChangeEvent(CType(e.Row,SFA_per_100gFARow), e.Action))
        End Sub

        Public Sub RemoveSFA_per_100gFARow(ByVal row As SFA_per_100gFARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SFA_per_100gFoodDataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFOD40 As Global.System.Data.DataColumn

        Private columnFOD100 As Global.System.Data.DataColumn

        Private columnFOD60 As Global.System.Data.DataColumn

        Private columnFOD80 As Global.System.Data.DataColumn

        Private columnFOD110xb As Global.System.Data.DataColumn

        Private columnFOD120 As Global.System.Data.DataColumn

        Private columnFOD120xb As Global.System.Data.DataColumn

        Private columnFOD130 As Global.System.Data.DataColumn

        Private columnFOD130xb As Global.System.Data.DataColumn

        Private columnFOD140 As Global.System.Data.DataColumn

        Private columnFOD140xb As Global.System.Data.DataColumn

        Private columnFOD150 As Global.System.Data.DataColumn

        Private columnFOD150xb As Global.System.Data.DataColumn

        Private columnFOD160 As Global.System.Data.DataColumn

        Private columnFOD160xb As Global.System.Data.DataColumn

        Private columnFOD170 As Global.System.Data.DataColumn

        Private columnFOD170xb As Global.System.Data.DataColumn

        Private columnFOD180 As Global.System.Data.DataColumn

        Private columnFOD180xb As Global.System.Data.DataColumn

        Private columnFOD190 As Global.System.Data.DataColumn

        Private columnFOD200 As Global.System.Data.DataColumn

        Private columnFOD200xb As Global.System.Data.DataColumn

        Private columnFOD220 As Global.System.Data.DataColumn

        Private columnFOD220xb As Global.System.Data.DataColumn

        Private columnFOD240 As Global.System.Data.DataColumn

        Private columnFOD240xb As Global.System.Data.DataColumn

        Private columnFOD250xb As Global.System.Data.DataColumn

        Private columnUserEntered As Global.System.Data.DataColumn

        Private columnFOD40Value As Global.System.Data.DataColumn

        Private columnFOD100Value As Global.System.Data.DataColumn

        Private columnFOD60Value As Global.System.Data.DataColumn

        Private columnFOD80Value As Global.System.Data.DataColumn

        Private columnFOD110xbValue As Global.System.Data.DataColumn

        Private columnFOD120Value As Global.System.Data.DataColumn

        Private columnFOD120xbValue As Global.System.Data.DataColumn

        Private columnFOD130Value As Global.System.Data.DataColumn

        Private columnFOD130xbValue As Global.System.Data.DataColumn

        Private columnFOD140Value As Global.System.Data.DataColumn

        Private columnFOD140xbValue As Global.System.Data.DataColumn

        Private columnFOD150Value As Global.System.Data.DataColumn

        Private columnFOD150xbValue As Global.System.Data.DataColumn

        Private columnFOD160Value As Global.System.Data.DataColumn

        Private columnFOD160xbValue As Global.System.Data.DataColumn

        Private columnFOD170Value As Global.System.Data.DataColumn

        Private columnFOD170xbValue As Global.System.Data.DataColumn

        Private columnFOD180Value As Global.System.Data.DataColumn

        Private columnFOD180xbValue As Global.System.Data.DataColumn

        Private columnFOD190Value As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SFA_per_100gFood"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FOD40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD40
            End Get
        End Property

        Public ReadOnly Property FOD100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD100
            End Get
        End Property

        Public ReadOnly Property FOD60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD60
            End Get
        End Property

        Public ReadOnly Property FOD80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD80
            End Get
        End Property

        Public ReadOnly Property FOD110xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD110xb
            End Get
        End Property

        Public ReadOnly Property FOD120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD120
            End Get
        End Property

        Public ReadOnly Property FOD120xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD120xb
            End Get
        End Property

        Public ReadOnly Property FOD130Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD130
            End Get
        End Property

        Public ReadOnly Property FOD130xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD130xb
            End Get
        End Property

        Public ReadOnly Property FOD140Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD140
            End Get
        End Property

        Public ReadOnly Property FOD140xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD140xb
            End Get
        End Property

        Public ReadOnly Property FOD150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD150
            End Get
        End Property

        Public ReadOnly Property FOD150xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD150xb
            End Get
        End Property

        Public ReadOnly Property FOD160Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD160
            End Get
        End Property

        Public ReadOnly Property FOD160xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD160xb
            End Get
        End Property

        Public ReadOnly Property FOD170Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD170
            End Get
        End Property

        Public ReadOnly Property FOD170xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD170xb
            End Get
        End Property

        Public ReadOnly Property FOD180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD180
            End Get
        End Property

        Public ReadOnly Property FOD180xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD180xb
            End Get
        End Property

        Public ReadOnly Property FOD190Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD190
            End Get
        End Property

        Public ReadOnly Property FOD200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD200
            End Get
        End Property

        Public ReadOnly Property FOD200xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD200xb
            End Get
        End Property

        Public ReadOnly Property FOD220Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD220
            End Get
        End Property

        Public ReadOnly Property FOD220xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD220xb
            End Get
        End Property

        Public ReadOnly Property FOD240Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD240
            End Get
        End Property

        Public ReadOnly Property FOD240xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD240xb
            End Get
        End Property

        Public ReadOnly Property FOD250xbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD250xb
            End Get
        End Property

        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property

        Public ReadOnly Property FOD40ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD40Value
            End Get
        End Property

        Public ReadOnly Property FOD100ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD100Value
            End Get
        End Property

        Public ReadOnly Property FOD60ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD60Value
            End Get
        End Property

        Public ReadOnly Property FOD80ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD80Value
            End Get
        End Property

        Public ReadOnly Property FOD110xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD110xbValue
            End Get
        End Property

        Public ReadOnly Property FOD120ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD120Value
            End Get
        End Property

        Public ReadOnly Property FOD120xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD120xbValue
            End Get
        End Property

        Public ReadOnly Property FOD130ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD130Value
            End Get
        End Property

        Public ReadOnly Property FOD130xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD130xbValue
            End Get
        End Property

        Public ReadOnly Property FOD140ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD140Value
            End Get
        End Property

        Public ReadOnly Property FOD140xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD140xbValue
            End Get
        End Property

        Public ReadOnly Property FOD150ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD150Value
            End Get
        End Property

        Public ReadOnly Property FOD150xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD150xbValue
            End Get
        End Property

        Public ReadOnly Property FOD160ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD160Value
            End Get
        End Property

        Public ReadOnly Property FOD160xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD160xbValue
            End Get
        End Property

        Public ReadOnly Property FOD170ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD170Value
            End Get
        End Property

        Public ReadOnly Property FOD170xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD170xbValue
            End Get
        End Property

        Public ReadOnly Property FOD180ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD180Value
            End Get
        End Property

        Public ReadOnly Property FOD180xbValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD180xbValue
            End Get
        End Property

        Public ReadOnly Property FOD190ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOD190Value
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFOD40 = MyBase.Columns("FOD40")
            Me.columnFOD100 = MyBase.Columns("FOD100")
            Me.columnFOD60 = MyBase.Columns("FOD60")
            Me.columnFOD80 = MyBase.Columns("FOD80")
            Me.columnFOD110xb = MyBase.Columns("FOD110xb")
            Me.columnFOD120 = MyBase.Columns("FOD120")
            Me.columnFOD120xb = MyBase.Columns("FOD120xb")
            Me.columnFOD130 = MyBase.Columns("FOD130")
            Me.columnFOD130xb = MyBase.Columns("FOD130xb")
            Me.columnFOD140 = MyBase.Columns("FOD140")
            Me.columnFOD140xb = MyBase.Columns("FOD140xb")
            Me.columnFOD150 = MyBase.Columns("FOD150")
            Me.columnFOD150xb = MyBase.Columns("FOD150xb")
            Me.columnFOD160 = MyBase.Columns("FOD160")
            Me.columnFOD160xb = MyBase.Columns("FOD160xb")
            Me.columnFOD170 = MyBase.Columns("FOD170")
            Me.columnFOD170xb = MyBase.Columns("FOD170xb")
            Me.columnFOD180 = MyBase.Columns("FOD180")
            Me.columnFOD180xb = MyBase.Columns("FOD180xb")
            Me.columnFOD190 = MyBase.Columns("FOD190")
            Me.columnFOD200 = MyBase.Columns("FOD200")
            Me.columnFOD200xb = MyBase.Columns("FOD200xb")
            Me.columnFOD220 = MyBase.Columns("FOD220")
            Me.columnFOD220xb = MyBase.Columns("FOD220xb")
            Me.columnFOD240 = MyBase.Columns("FOD240")
            Me.columnFOD240xb = MyBase.Columns("FOD240xb")
            Me.columnFOD250xb = MyBase.Columns("FOD250xb")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
            Me.columnFOD40Value = MyBase.Columns("FOD40Value")
            Me.columnFOD100Value = MyBase.Columns("FOD100Value")
            Me.columnFOD60Value = MyBase.Columns("FOD60Value")
            Me.columnFOD80Value = MyBase.Columns("FOD80Value")
            Me.columnFOD110xbValue = MyBase.Columns("FOD110xbValue")
            Me.columnFOD120Value = MyBase.Columns("FOD120Value")
            Me.columnFOD120xbValue = MyBase.Columns("FOD120xbValue")
            Me.columnFOD130Value = MyBase.Columns("FOD130Value")
            Me.columnFOD130xbValue = MyBase.Columns("FOD130xbValue")
            Me.columnFOD140Value = MyBase.Columns("FOD140Value")
            Me.columnFOD140xbValue = MyBase.Columns("FOD140xbValue")
            Me.columnFOD150Value = MyBase.Columns("FOD150Value")
            Me.columnFOD150xbValue = MyBase.Columns("FOD150xbValue")
            Me.columnFOD160Value = MyBase.Columns("FOD160Value")
            Me.columnFOD160xbValue = MyBase.Columns("FOD160xbValue")
            Me.columnFOD170Value = MyBase.Columns("FOD170Value")
            Me.columnFOD170xbValue = MyBase.Columns("FOD170xbValue")
            Me.columnFOD180Value = MyBase.Columns("FOD180Value")
            Me.columnFOD180xbValue = MyBase.Columns("FOD180xbValue")
            Me.columnFOD190Value = MyBase.Columns("FOD190Value")
            Me.columnFOD200Value = MyBase.Columns("FOD200Value")
            Me.columnFOD200xbValue = MyBase.Columns("FOD200xbValue")
            Me.columnFOD220Value = MyBase.Columns("FOD220Value")
            Me.columnFOD220xbValue = MyBase.Columns("FOD220xbValue")
            Me.columnFOD240Value = MyBase.Columns("FOD240Value")
            Me.columnFOD240xbValue = MyBase.Columns("FOD240xbValue")
            Me.columnFOD250xbValue = MyBase.Columns("FOD250xbValue")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFOD40 = MyBase.Columns.Add("FOD40", GetType(String))
            Me.columnFOD100 = MyBase.Columns.Add("FOD100", GetType(String))
            Me.columnFOD60 = MyBase.Columns.Add("FOD60", GetType(String))
            Me.columnFOD80 = MyBase.Columns.Add("FOD80", GetType(String))
            Me.columnFOD110xb = MyBase.Columns.Add("FOD110xb", GetType(String))
            Me.columnFOD120 = MyBase.Columns.Add("FOD120", GetType(String))
            Me.columnFOD120xb = MyBase.Columns.Add("FOD120xb", GetType(String))
            Me.columnFOD130 = MyBase.Columns.Add("FOD130", GetType(String))
            Me.columnFOD130xb = MyBase.Columns.Add("FOD130xb", GetType(String))
            Me.columnFOD140 = MyBase.Columns.Add("FOD140", GetType(String))
            Me.columnFOD140xb = MyBase.Columns.Add("FOD140xb", GetType(String))
            Me.columnFOD150 = MyBase.Columns.Add("FOD150", GetType(String))
            Me.columnFOD150xb = MyBase.Columns.Add("FOD150xb", GetType(String))
            Me.columnFOD160 = MyBase.Columns.Add("FOD160", GetType(String))
            Me.columnFOD160xb = MyBase.Columns.Add("FOD160xb", GetType(String))
            Me.columnFOD170 = MyBase.Columns.Add("FOD170", GetType(String))
            Me.columnFOD170xb = MyBase.Columns.Add("FOD170xb", GetType(String))
            Me.columnFOD180 = MyBase.Columns.Add("FOD180", GetType(String))
            Me.columnFOD180xb = MyBase.Columns.Add("FOD180xb", GetType(String))
            Me.columnFOD190 = MyBase.Columns.Add("FOD190", GetType(String))
            Me.columnFOD200 = MyBase.Columns.Add("FOD200", GetType(String))
            Me.columnFOD200xb = MyBase.Columns.Add("FOD200xb", GetType(String))
            Me.columnFOD220 = MyBase.Columns.Add("FOD220", GetType(String))
            Me.columnFOD220xb = MyBase.Columns.Add("FOD220xb", GetType(String))
            Me.columnFOD240 = MyBase.Columns.Add("FOD240", GetType(String))
            Me.columnFOD240xb = MyBase.Columns.Add("FOD240xb", GetType(String))
            Me.columnFOD250xb = MyBase.Columns.Add("FOD250xb", GetType(String))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.columnFOD40Value = MyBase.Columns.Add("FOD40Value", GetType(Decimal))
            Me.columnFOD100Value = MyBase.Columns.Add("FOD100Value", GetType(Decimal))
            Me.columnFOD60Value = MyBase.Columns.Add("FOD60Value", GetType(Decimal))
            Me.columnFOD80Value = MyBase.Columns.Add("FOD80Value", GetType(Decimal))
            Me.columnFOD110xbValue = MyBase.Columns.Add("FOD110xbValue", GetType(Decimal))
            Me.columnFOD120Value = MyBase.Columns.Add("FOD120Value", GetType(Decimal))
            Me.columnFOD120xbValue = MyBase.Columns.Add("FOD120xbValue", GetType(Decimal))
            Me.columnFOD130Value = MyBase.Columns.Add("FOD130Value", GetType(Decimal))
            Me.columnFOD130xbValue = MyBase.Columns.Add("FOD130xbValue", GetType(Decimal))
            Me.columnFOD140Value = MyBase.Columns.Add("FOD140Value", GetType(Decimal))
            Me.columnFOD140xbValue = MyBase.Columns.Add("FOD140xbValue", GetType(Decimal))
            Me.columnFOD150Value = MyBase.Columns.Add("FOD150Value", GetType(Decimal))
            Me.columnFOD150xbValue = MyBase.Columns.Add("FOD150xbValue", GetType(Decimal))
            Me.columnFOD160Value = MyBase.Columns.Add("FOD160Value", GetType(Decimal))
            Me.columnFOD160xbValue = MyBase.Columns.Add("FOD160xbValue", GetType(Decimal))
            Me.columnFOD170Value = MyBase.Columns.Add("FOD170Value", GetType(Decimal))
            Me.columnFOD170xbValue = MyBase.Columns.Add("FOD170xbValue", GetType(Decimal))
            Me.columnFOD180Value = MyBase.Columns.Add("FOD180Value", GetType(Decimal))
            Me.columnFOD180xbValue = MyBase.Columns.Add("FOD180xbValue", GetType(Decimal))
            Me.columnFOD190Value = MyBase.Columns.Add("FOD190Value", GetType(Decimal))
            Me.columnFOD200Value = MyBase.Columns.Add("FOD200Value", GetType(Decimal))
            Me.columnFOD200xbValue = MyBase.Columns.Add("FOD200xbValue", GetType(Decimal))
            Me.columnFOD220Value = MyBase.Columns.Add("FOD220Value", GetType(Decimal))
            Me.columnFOD220xbValue = MyBase.Columns.Add("FOD220xbValue", GetType(Decimal))
            Me.columnFOD240Value = MyBase.Columns.Add("FOD240Value", GetType(Decimal))
            Me.columnFOD240xbValue = MyBase.Columns.Add("FOD240xbValue", GetType(Decimal))
            Me.columnFOD250xbValue = MyBase.Columns.Add("FOD250xbValue", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewSFA_per_100gFoodRow() As SFA_per_100gFoodRow
            Return CType(Me.NewRow,SFA_per_100gFoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SFA_per_100gFoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SFA_per_100gFoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SFA_per_100gFoodRowChanged(Me, New SFA_per_100gFoodRowChangeEvent(CType(e.Row,SFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SFA_per_100gFoodRowChanging(Me, New SFA_per_100gFoodRowChangeEvent(CType(e.Row,SFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SFA_per_100gFoodRowDeleted(Me, New SFA_per_100gFoodRowChangeEvent(CType(e.Row,SFA_per_100gFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SFA_per_100gFoodRowDeleting(Me, New SFA_per_100gFoodRowChangeEvent(CType(e.Row,SFA_per_100gFoodRow), e.Action))
        End Sub

        Public Sub RemoveSFA_per_100gFoodRow(ByVal row As SFA_per_100gFoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Vitamin_FractionsDataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodId As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnALTRET As Global.System.Data.DataColumn

        Private column_13CISRET As Global.System.Data.DataColumn

        Private columnACAR As Global.System.Data.DataColumn

        Private columnDEHYRET As Global.System.Data.DataColumn

        Private columnRETALD As Global.System.Data.DataColumn

        Private columnBCAR As Global.System.Data.DataColumn

        Private columnCRYPT As Global.System.Data.DataColumn

        Private column_25OHD3 As Global.System.Data.DataColumn

        Private columnLUT As Global.System.Data.DataColumn

        Private columnLYCO As Global.System.Data.DataColumn

        Private columnVITD3 As Global.System.Data.DataColumn

        Private column_5METHF As Global.System.Data.DataColumn

        Private columnATOPH As Global.System.Data.DataColumn

        Private columnBTOPH As Global.System.Data.DataColumn

        Private columnATOTR As Global.System.Data.DataColumn

        Private columnDTOPH As Global.System.Data.DataColumn

        Private columnGTOPH As Global.System.Data.DataColumn

        Private columnDTOTR As Global.System.Data.DataColumn

        Private columnGTOTR As Global.System.Data.DataColumn

        Private columnALTRETValue As Global.System.Data.DataColumn

        Private column_13CISRETValue As Global.System.Data.DataColumn

        Private columnACARValue As Global.System.Data.DataColumn

        Private columnDEHYRETValue As Global.System.Data.DataColumn

        Private columnRETALDValue As Global.System.Data.DataColumn

        Private columnBCARValue As Global.System.Data.DataColumn

        Private columnCRYPTValue As Global.System.Data.DataColumn

        Private column_25OHD3Value As Global.System.Data.DataColumn

        Private columnLUTValue As Global.System.Data.DataColumn

        Private columnLYCOValue As Global.System.Data.DataColumn

        Private columnVITD3Value As Global.System.Data.DataColumn

        Private column_5METHFValue As Global.System.Data.DataColumn

        Private columnATOPHValue As Global.System.Data.DataColumn

        Private columnBTOPHValue As Global.System.Data.DataColumn

        Private columnATOTRValue As Global.System.Data.DataColumn

        Private columnDTOPHValue As Global.System.Data.DataColumn

        Private columnGTOPHValue As Global.System.Data.DataColumn

        Private columnDTOTRValue As Global.System.Data.DataColumn

        Private columnGTOTRValue As Global.System.Data.DataColumn

        Private columnUserEntered As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vitamin_Fractions"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property ALTRETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALTRET
            End Get
        End Property

        Public ReadOnly Property _13CISRETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_13CISRET
            End Get
        End Property

        Public ReadOnly Property ACARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACAR
            End Get
        End Property

        Public ReadOnly Property DEHYRETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEHYRET
            End Get
        End Property

        Public ReadOnly Property RETALDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETALD
            End Get
        End Property

        Public ReadOnly Property BCARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCAR
            End Get
        End Property

        Public ReadOnly Property CRYPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRYPT
            End Get
        End Property

        Public ReadOnly Property _25OHD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column_25OHD3
            End Get
        End Property

        Public ReadOnly Property LUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUT
            End Get
        End Property

        Public ReadOnly Property LYCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLYCO
            End Get
        End Property

        Public ReadOnly Property VITD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITD3
            End Get
        End Property

        Public ReadOnly Property _5METHFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_5METHF
            End Get
        End Property

        Public ReadOnly Property ATOPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATOPH
            End Get
        End Property

        Public ReadOnly Property BTOPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTOPH
            End Get
        End Property

        Public ReadOnly Property ATOTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATOTR
            End Get
        End Property

        Public ReadOnly Property DTOPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTOPH
            End Get
        End Property

        Public ReadOnly Property GTOPHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGTOPH
            End Get
        End Property

        Public ReadOnly Property DTOTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTOTR
            End Get
        End Property

        Public ReadOnly Property GTOTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGTOTR
            End Get
        End Property

        Public ReadOnly Property ALTRETValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALTRETValue
            End Get
        End Property

        Public ReadOnly Property _13CISRETValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_13CISRETValue
            End Get
        End Property

        Public ReadOnly Property ACARValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACARValue
            End Get
        End Property

        Public ReadOnly Property DEHYRETValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEHYRETValue
            End Get
        End Property

        Public ReadOnly Property RETALDValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRETALDValue
            End Get
        End Property

        Public ReadOnly Property BCARValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCARValue
            End Get
        End Property

        Public ReadOnly Property CRYPTValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRYPTValue
            End Get
        End Property

        Public ReadOnly Property _25OHD3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_25OHD3Value
            End Get
        End Property

        Public ReadOnly Property LUTValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUTValue
            End Get
        End Property

        Public ReadOnly Property LYCOValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLYCOValue
            End Get
        End Property

        Public ReadOnly Property VITD3ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITD3Value
            End Get
        End Property

        Public ReadOnly Property _5METHFValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_5METHFValue
            End Get
        End Property

        Public ReadOnly Property ATOPHValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATOPHValue
            End Get
        End Property

        Public ReadOnly Property BTOPHValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTOPHValue
            End Get
        End Property

        Public ReadOnly Property ATOTRValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATOTRValue
            End Get
        End Property

        Public ReadOnly Property DTOPHValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTOPHValue
            End Get
        End Property

        Public ReadOnly Property GTOPHValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGTOPHValue
            End Get
        End Property

        Public ReadOnly Property DTOTRValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTOTRValue
            End Get
        End Property

        Public ReadOnly Property GTOTRValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGTOTRValue
            End Get
        End Property

        Public ReadOnly Property UserEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserEntered
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Vitamin_FractionsRow
            Get
                Return CType(Me.Rows(index),Vitamin_FractionsRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnALTRET = MyBase.Columns("ALTRET")
            Me.column_13CISRET = MyBase.Columns("13CISRET")
            Me.columnACAR = MyBase.Columns("ACAR")
            Me.columnDEHYRET = MyBase.Columns("DEHYRET")
            Me.columnRETALD = MyBase.Columns("RETALD")
            Me.columnBCAR = MyBase.Columns("BCAR")
            Me.columnCRYPT = MyBase.Columns("CRYPT")
            Me.column_25OHD3 = MyBase.Columns("25OHD3")
            Me.columnLUT = MyBase.Columns("LUT")
            Me.columnLYCO = MyBase.Columns("LYCO")
            Me.columnVITD3 = MyBase.Columns("VITD3")
            Me.column_5METHF = MyBase.Columns("5METHF")
            Me.columnATOPH = MyBase.Columns("ATOPH")
            Me.columnBTOPH = MyBase.Columns("BTOPH")
            Me.columnATOTR = MyBase.Columns("ATOTR")
            Me.columnDTOPH = MyBase.Columns("DTOPH")
            Me.columnGTOPH = MyBase.Columns("GTOPH")
            Me.columnDTOTR = MyBase.Columns("DTOTR")
            Me.columnGTOTR = MyBase.Columns("GTOTR")
            Me.columnALTRETValue = MyBase.Columns("ALTRETValue")
            Me.column_13CISRETValue = MyBase.Columns("13CISRETValue")
            Me.columnACARValue = MyBase.Columns("ACARValue")
            Me.columnDEHYRETValue = MyBase.Columns("DEHYRETValue")
            Me.columnRETALDValue = MyBase.Columns("RETALDValue")
            Me.columnBCARValue = MyBase.Columns("BCARValue")
            Me.columnCRYPTValue = MyBase.Columns("CRYPTValue")
            Me.column_25OHD3Value = MyBase.Columns("25OHD3Value")
            Me.columnLUTValue = MyBase.Columns("LUTValue")
            Me.columnLYCOValue = MyBase.Columns("LYCOValue")
            Me.columnVITD3Value = MyBase.Columns("VITD3Value")
            Me.column_5METHFValue = MyBase.Columns("5METHFValue")
            Me.columnATOPHValue = MyBase.Columns("ATOPHValue")
            Me.columnBTOPHValue = MyBase.Columns("BTOPHValue")
            Me.columnATOTRValue = MyBase.Columns("ATOTRValue")
            Me.columnDTOPHValue = MyBase.Columns("DTOPHValue")
            Me.columnGTOPHValue = MyBase.Columns("GTOPHValue")
            Me.columnDTOTRValue = MyBase.Columns("DTOTRValue")
            Me.columnGTOTRValue = MyBase.Columns("GTOTRValue")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnALTRET = MyBase.Columns.Add("ALTRET", GetType(String))
            Me.column_13CISRET = MyBase.Columns.Add("13CISRET", GetType(String))
            Me.columnACAR = MyBase.Columns.Add("ACAR", GetType(String))
            Me.columnDEHYRET = MyBase.Columns.Add("DEHYRET", GetType(String))
            Me.columnRETALD = MyBase.Columns.Add("RETALD", GetType(String))
            Me.columnBCAR = MyBase.Columns.Add("BCAR", GetType(String))
            Me.columnCRYPT = MyBase.Columns.Add("CRYPT", GetType(String))
            Me.column_25OHD3 = MyBase.Columns.Add("25OHD3", GetType(String))
            Me.columnLUT = MyBase.Columns.Add("LUT", GetType(String))
            Me.columnLYCO = MyBase.Columns.Add("LYCO", GetType(String))
            Me.columnVITD3 = MyBase.Columns.Add("VITD3", GetType(String))
            Me.column_5METHF = MyBase.Columns.Add("5METHF", GetType(String))
            Me.columnATOPH = MyBase.Columns.Add("ATOPH", GetType(String))
            Me.columnBTOPH = MyBase.Columns.Add("BTOPH", GetType(String))
            Me.columnATOTR = MyBase.Columns.Add("ATOTR", GetType(String))
            Me.columnDTOPH = MyBase.Columns.Add("DTOPH", GetType(String))
            Me.columnGTOPH = MyBase.Columns.Add("GTOPH", GetType(String))
            Me.columnDTOTR = MyBase.Columns.Add("DTOTR", GetType(String))
            Me.columnGTOTR = MyBase.Columns.Add("GTOTR", GetType(String))
            Me.columnALTRETValue = MyBase.Columns.Add("ALTRETValue", GetType(Decimal))
            Me.column_13CISRETValue = MyBase.Columns.Add("13CISRETValue", GetType(Decimal))
            Me.columnACARValue = MyBase.Columns.Add("ACARValue", GetType(Decimal))
            Me.columnDEHYRETValue = MyBase.Columns.Add("DEHYRETValue", GetType(Decimal))
            Me.columnRETALDValue = MyBase.Columns.Add("RETALDValue", GetType(Decimal))
            Me.columnBCARValue = MyBase.Columns.Add("BCARValue", GetType(Decimal))
            Me.columnCRYPTValue = MyBase.Columns.Add("CRYPTValue", GetType(Decimal))
            Me.column_25OHD3Value = MyBase.Columns.Add("25OHD3Value", GetType(Decimal))
            Me.columnLUTValue = MyBase.Columns.Add("LUTValue", GetType(Decimal))
            Me.columnLYCOValue = MyBase.Columns.Add("LYCOValue", GetType(Decimal))
            Me.columnVITD3Value = MyBase.Columns.Add("VITD3Value", GetType(Decimal))
            Me.column_5METHFValue = MyBase.Columns.Add("5METHFValue", GetType(Decimal))
            Me.columnATOPHValue = MyBase.Columns.Add("ATOPHValue", GetType(Decimal))
            Me.columnBTOPHValue = MyBase.Columns.Add("BTOPHValue", GetType(Decimal))
            Me.columnATOTRValue = MyBase.Columns.Add("ATOTRValue", GetType(Decimal))
            Me.columnDTOPHValue = MyBase.Columns.Add("DTOPHValue", GetType(Decimal))
            Me.columnGTOPHValue = MyBase.Columns.Add("GTOPHValue", GetType(Decimal))
            Me.columnDTOTRValue = MyBase.Columns.Add("DTOTRValue", GetType(Decimal))
            Me.columnGTOTRValue = MyBase.Columns.Add("GTOTRValue", GetType(Decimal))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewVitamin_FractionsRow() As Vitamin_FractionsRow
            Return CType(Me.NewRow,Vitamin_FractionsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vitamin_FractionsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vitamin_FractionsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Vitamin_FractionsRowChanged(Me, New Vitamin_FractionsRowChangeEvent(CType(e.Row,Vitamin_FractionsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Vitamin_FractionsRowChanging(Me, New Vitamin_FractionsRowChangeEvent(CType(e.Row,Vitamin_FractionsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Vitamin_FractionsRowDeleted(Me, New Vitamin_FractionsRowChangeEvent(CType(e.Row,Vitamin_FractionsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Vitamin_FractionsRowDeleting(Me, New Vitamin_FractionsRowChangeEvent(CType(e.Row,Vitamin_FractionsRow), e.Action))
        End Sub

        Public Sub RemoveVitamin_FractionsRow(ByVal row As Vitamin_FractionsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VitaminsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "Vitamins"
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VitaminsDataTable = CType(MyBase.Clone,VitaminsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VitaminsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFoodId = MyBase.Columns("FoodId")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnCAREQU = MyBase.Columns("CAREQU")
            Me.columnRET = MyBase.Columns("RET")
            Me.columnRETEQU = MyBase.Columns("RETEQU")
            Me.columnVITD = MyBase.Columns("VITD")
            Me.columnVITE = MyBase.Columns("VITE")
            Me.columnTHIA = MyBase.Columns("THIA")
            Me.columnVITK1 = MyBase.Columns("VITK1")
            Me.columnNIAC = MyBase.Columns("NIAC")
            Me.columnRIBO = MyBase.Columns("RIBO")
            Me.columnNIACEQU = MyBase.Columns("NIACEQU")
            Me.columnTRYP60 = MyBase.Columns("TRYP60")
            Me.columnVITB12 = MyBase.Columns("VITB12")
            Me.columnVITB6 = MyBase.Columns("VITB6")
            Me.columnFOLT = MyBase.Columns("FOLT")
            Me.columnBIOT = MyBase.Columns("BIOT")
            Me.columnPANTO = MyBase.Columns("PANTO")
            Me.columnVITC = MyBase.Columns("VITC")
            Me.columnCAREQUValue = MyBase.Columns("CAREQUValue")
            Me.columnRETValue = MyBase.Columns("RETValue")
            Me.columnRETEQUValue = MyBase.Columns("RETEQUValue")
            Me.columnVITDValue = MyBase.Columns("VITDValue")
            Me.columnVITEValue = MyBase.Columns("VITEValue")
            Me.columnTHIAValue = MyBase.Columns("THIAValue")
            Me.columnVITK1Value = MyBase.Columns("VITK1Value")
            Me.columnNIACValue = MyBase.Columns("NIACValue")
            Me.columnRIBOValue = MyBase.Columns("RIBOValue")
            Me.columnNIACEQUValue = MyBase.Columns("NIACEQUValue")
            Me.columnTRYP60Value = MyBase.Columns("TRYP60Value")
            Me.columnVITB12Value = MyBase.Columns("VITB12Value")
            Me.columnVITB6Value = MyBase.Columns("VITB6Value")
            Me.columnFOLTValue = MyBase.Columns("FOLTValue")
            Me.columnBIOTValue = MyBase.Columns("BIOTValue")
            Me.columnPANTOValue = MyBase.Columns("PANTOValue")
            Me.columnVITCValue = MyBase.Columns("VITCValue")
            Me.columnUserEntered = MyBase.Columns("UserEntered")
        End Sub

        Private Sub InitClass()
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnCAREQU = MyBase.Columns.Add("CAREQU", GetType(String))
            Me.columnRET = MyBase.Columns.Add("RET", GetType(String))
            Me.columnRETEQU = MyBase.Columns.Add("RETEQU", GetType(String))
            Me.columnVITD = MyBase.Columns.Add("VITD", GetType(String))
            Me.columnVITE = MyBase.Columns.Add("VITE", GetType(String))
            Me.columnTHIA = MyBase.Columns.Add("THIA", GetType(String))
            Me.columnVITK1 = MyBase.Columns.Add("VITK1", GetType(String))
            Me.columnNIAC = MyBase.Columns.Add("NIAC", GetType(String))
            Me.columnRIBO = MyBase.Columns.Add("RIBO", GetType(String))
            Me.columnNIACEQU = MyBase.Columns.Add("NIACEQU", GetType(String))
            Me.columnTRYP60 = MyBase.Columns.Add("TRYP60", GetType(String))
            Me.columnVITB12 = MyBase.Columns.Add("VITB12", GetType(String))
            Me.columnVITB6 = MyBase.Columns.Add("VITB6", GetType(String))
            Me.columnFOLT = MyBase.Columns.Add("FOLT", GetType(String))
            Me.columnBIOT = MyBase.Columns.Add("BIOT", GetType(String))
            Me.columnPANTO = MyBase.Columns.Add("PANTO", GetType(String))
            Me.columnVITC = MyBase.Columns.Add("VITC", GetType(String))
            Me.columnCAREQUValue = MyBase.Columns.Add("CAREQUValue", GetType(Decimal))
            Me.columnRETValue = MyBase.Columns.Add("RETValue", GetType(Decimal))
            Me.columnRETEQUValue = MyBase.Columns.Add("RETEQUValue", GetType(Decimal))
            Me.columnVITDValue = MyBase.Columns.Add("VITDValue", GetType(Decimal))
            Me.columnVITEValue = MyBase.Columns.Add("VITEValue", GetType(Decimal))
            Me.columnTHIAValue = MyBase.Columns.Add("THIAValue", GetType(Decimal))
            Me.columnVITK1Value = MyBase.Columns.Add("VITK1Value", GetType(Decimal))
            Me.columnNIACValue = MyBase.Columns.Add("NIACValue", GetType(Decimal))
            Me.columnRIBOValue = MyBase.Columns.Add("RIBOValue", GetType(Decimal))
            Me.columnNIACEQUValue = MyBase.Columns.Add("NIACEQUValue", GetType(Decimal))
            Me.columnTRYP60Value = MyBase.Columns.Add("TRYP60Value", GetType(Decimal))
            Me.columnVITB12Value = MyBase.Columns.Add("VITB12Value", GetType(Decimal))
            Me.columnVITB6Value = MyBase.Columns.Add("VITB6Value", GetType(Decimal))
            Me.columnFOLTValue = MyBase.Columns.Add("FOLTValue", GetType(Decimal))
            Me.columnBIOTValue = MyBase.Columns.Add("BIOTValue", GetType(Decimal))
            Me.columnPANTOValue = MyBase.Columns.Add("PANTOValue", GetType(Decimal))
            Me.columnVITCValue = MyBase.Columns.Add("VITCValue", GetType(Decimal))
            Me.columnUserEntered = MyBase.Columns.Add("UserEntered", GetType(Boolean))
        End Sub

        Public Function NewVitaminsRow() As VitaminsRow
            Return CType(Me.NewRow,VitaminsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VitaminsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VitaminsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VitaminsRowChanged(Me, New VitaminsRowChangeEvent(CType(e.Row,VitaminsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VitaminsRowChanging(Me, New VitaminsRowChangeEvent(CType(e.Row,VitaminsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VitaminsRowDeleted(Me, New VitaminsRowChangeEvent(CType(e.Row,VitaminsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VitaminsRowDeleting(Me, New VitaminsRowChangeEvent(CType(e.Row,VitaminsRow), e.Action))
        End Sub

        Public Sub RemoveVitaminsRow(ByVal row As VitaminsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class qryFoodListDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryFoodListRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "qryFoodList"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As qryFoodListRow
            Get
                Return CType(Me.Rows(index),qryFoodListRow)
            End Get
        End Property

        Public Event qryFoodListRowChanging As qryFoodListRowChangeEventHandler

        Public Event qryFoodListRowChanged As qryFoodListRowChangeEventHandler

        Public Event qryFoodListRowDeleting As qryFoodListRowChangeEventHandler

        Public Event qryFoodListRowDeleted As qryFoodListRowChangeEventHandler

        Public Overloads Sub AddqryFoodListRow(ByVal row As qryFoodListRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryFoodListDataTable = CType(MyBase.Clone,qryFoodListDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryFoodListDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewqryFoodListRow() As qryFoodListRow
            Return CType(Me.NewRow,qryFoodListRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryFoodListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryFoodListRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryFoodListRowChanged(Me, New qryFoodListRowChangeEvent(CType(e.Row,qryFoodListRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryFoodListRowChanging(Me, New qryFoodListRowChangeEvent(CType(e.Row,qryFoodListRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryFoodListRowDeleted(Me, New qryFoodListRowChangeEvent(CType(e.Row,qryFoodListRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryFoodListRowDeleting(Me, New qryFoodListRowChangeEvent(CType(e.Row,qryFoodListRow), e.Action))
        End Sub

        Public Sub RemoveqryFoodListRow(ByVal row As qryFoodListRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        Private columnCompanyName As Global.System.Data.DataColumn

        Private columnAddress1 As Global.System.Data.DataColumn

        Private columnAddress2 As Global.System.Data.DataColumn

        Private columnAddress3 As Global.System.Data.DataColumn

        Private columnTown As Global.System.Data.DataColumn

        Private columnCounty As Global.System.Data.DataColumn

        Private columnPostCode As Global.System.Data.DataColumn

        Private columnTelephone As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnWebsite As Global.System.Data.DataColumn

        Private columnVATNo As Global.System.Data.DataColumn

        Private columnCompanyRegNo As Global.System.Data.DataColumn

        Private columnCompanyNameShow As Global.System.Data.DataColumn

        Private columnAddress1Show As Global.System.Data.DataColumn

        Private columnAddress2Show As Global.System.Data.DataColumn

        Private columnAddress3Show As Global.System.Data.DataColumn

        Private columnTownShow As Global.System.Data.DataColumn

        Private columnCountyShow As Global.System.Data.DataColumn

        Private columnPostCodeShow As Global.System.Data.DataColumn

        Private columnTelephoneShow As Global.System.Data.DataColumn

        Private columnFaxShow As Global.System.Data.DataColumn

        Private columnEmailShow As Global.System.Data.DataColumn

        Private columnWebsiteShow As Global.System.Data.DataColumn

        Private columnVATNoShow As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Company"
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

        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

        Public ReadOnly Property Address3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress3
            End Get
        End Property

        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property

        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property

        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property

        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property

        Public ReadOnly Property VATNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATNo
            End Get
        End Property

        Public ReadOnly Property CompanyRegNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyRegNo
            End Get
        End Property

        Public ReadOnly Property CompanyNameShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyNameShow
            End Get
        End Property

        Public ReadOnly Property Address1ShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Show
            End Get
        End Property

        Public ReadOnly Property Address2ShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Show
            End Get
        End Property

        Public ReadOnly Property Address3ShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress3Show
            End Get
        End Property

        Public ReadOnly Property TownShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTownShow
            End Get
        End Property

        Public ReadOnly Property CountyShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountyShow
            End Get
        End Property

        Public ReadOnly Property PostCodeShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCodeShow
            End Get
        End Property

        Public ReadOnly Property TelephoneShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephoneShow
            End Get
        End Property

        Public ReadOnly Property FaxShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxShow
            End Get
        End Property

        Public ReadOnly Property EmailShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailShow
            End Get
        End Property

        Public ReadOnly Property WebsiteShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsiteShow
            End Get
        End Property

        Public ReadOnly Property VATNoShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATNoShow
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CompanyRow
            Get
                Return CType(Me.Rows(index),CompanyRow)
            End Get
        End Property

        Public Event CompanyRowChanging As CompanyRowChangeEventHandler

        Public Event CompanyRowChanged As CompanyRowChangeEventHandler

        Public Event CompanyRowDeleting As CompanyRowChangeEventHandler

        Public Event CompanyRowDeleted As CompanyRowChangeEventHandler

        Public Overloads Sub AddCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyDataTable = CType(MyBase.Clone,CompanyDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress3 = MyBase.Columns("Address3")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnVATNo = MyBase.Columns("VATNo")
            Me.columnCompanyRegNo = MyBase.Columns("CompanyRegNo")
            Me.columnCompanyNameShow = MyBase.Columns("CompanyNameShow")
            Me.columnAddress1Show = MyBase.Columns("Address1Show")
            Me.columnAddress2Show = MyBase.Columns("Address2Show")
            Me.columnAddress3Show = MyBase.Columns("Address3Show")
            Me.columnTownShow = MyBase.Columns("TownShow")
            Me.columnCountyShow = MyBase.Columns("CountyShow")
            Me.columnPostCodeShow = MyBase.Columns("PostCodeShow")
            Me.columnTelephoneShow = MyBase.Columns("TelephoneShow")
            Me.columnFaxShow = MyBase.Columns("FaxShow")
            Me.columnEmailShow = MyBase.Columns("EmailShow")
            Me.columnWebsiteShow = MyBase.Columns("WebsiteShow")
            Me.columnVATNoShow = MyBase.Columns("VATNoShow")
        End Sub

        Private Sub InitClass()
            Me.columnCompanyName = MyBase.Columns.Add("CompanyName", GetType(String))
            Me.columnAddress1 = MyBase.Columns.Add("Address1", GetType(String))
            Me.columnAddress2 = MyBase.Columns.Add("Address2", GetType(String))
            Me.columnAddress3 = MyBase.Columns.Add("Address3", GetType(String))
            Me.columnTown = MyBase.Columns.Add("Town", GetType(String))
            Me.columnCounty = MyBase.Columns.Add("County", GetType(String))
            Me.columnPostCode = MyBase.Columns.Add("PostCode", GetType(String))
            Me.columnTelephone = MyBase.Columns.Add("Telephone", GetType(String))
            Me.columnFax = MyBase.Columns.Add("Fax", GetType(String))
            Me.columnEmail = MyBase.Columns.Add("Email", GetType(String))
            Me.columnWebsite = MyBase.Columns.Add("Website", GetType(String))
            Me.columnVATNo = MyBase.Columns.Add("VATNo", GetType(String))
            Me.columnCompanyRegNo = MyBase.Columns.Add("CompanyRegNo", GetType(String))
            Me.columnCompanyNameShow = MyBase.Columns.Add("CompanyNameShow", GetType(Boolean))
            Me.columnAddress1Show = MyBase.Columns.Add("Address1Show", GetType(Boolean))
            Me.columnAddress2Show = MyBase.Columns.Add("Address2Show", GetType(Boolean))
            Me.columnAddress3Show = MyBase.Columns.Add("Address3Show", GetType(Boolean))
            Me.columnTownShow = MyBase.Columns.Add("TownShow", GetType(Boolean))
            Me.columnCountyShow = MyBase.Columns.Add("CountyShow", GetType(Boolean))
            Me.columnPostCodeShow = MyBase.Columns.Add("PostCodeShow", GetType(Boolean))
            Me.columnTelephoneShow = MyBase.Columns.Add("TelephoneShow", GetType(Boolean))
            Me.columnFaxShow = MyBase.Columns.Add("FaxShow", GetType(Boolean))
            Me.columnEmailShow = MyBase.Columns.Add("EmailShow", GetType(Boolean))
            Me.columnWebsiteShow = MyBase.Columns.Add("WebsiteShow", GetType(Boolean))
            Me.columnVATNoShow = MyBase.Columns.Add("VATNoShow", GetType(Boolean))
        End Sub

        Public Function NewCompanyRow() As CompanyRow
            Return CType(Me.NewRow,CompanyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompanyRowChanged(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompanyRowChanging(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompanyRowDeleted(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompanyRowDeleting(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub

        Public Sub RemoveCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Supplemental_Food_InformationDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "Supplemental_Food_Information"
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

        Public ReadOnly Property FoodIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodId
            End Get
        End Property

        Public ReadOnly Property SupplementalInformationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplementalInformation
            End Get
        End Property

        Public ReadOnly Property AllergenAdviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllergenAdvice
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodId = MyBase.Columns.Add("FoodId", GetType(Integer))
            Me.columnSupplementalInformation = MyBase.Columns.Add("SupplementalInformation", GetType(String))
            Me.columnAllergenAdvice = MyBase.Columns.Add("AllergenAdvice", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Supplemental_Food_InformationRow)
        End Function
    End Class

    Partial Public Class VersionDataTable
        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnVersion = MyBase.Columns.Add("Version", GetType(String))
            Me.columnChanges = MyBase.Columns.Add("Changes", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VersionRow)
        End Function
    End Class

    Partial Public Class AllergensDataTable
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnAllergenName = MyBase.Columns("AllergenName")
            Me.columnAllergenDescription = MyBase.Columns("AllergenDescription")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnAllergenName = MyBase.Columns.Add("AllergenName", GetType(String))
            Me.columnAllergenDescription = MyBase.Columns.Add("AllergenDescription", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewAllergensRow() As AllergensRow
            Return CType(Me.NewRow,AllergensRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllergensRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllergensRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AllergensRowChanged(Me, New AllergensRowChangeEvent(CType(e.Row,AllergensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AllergensRowChanging(Me, New AllergensRowChangeEvent(CType(e.Row,AllergensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AllergensRowDeleted(Me, New AllergensRowChangeEvent(CType(e.Row,AllergensRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AllergensRowDeleting(Me, New AllergensRowChangeEvent(CType(e.Row,AllergensRow), e.Action))
        End Sub

        Public Sub RemoveAllergensRow(ByVal row As AllergensRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Food_Allergen_LinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of Food_Allergen_LinkRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "Food_Allergen_Link"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Food_Allergen_LinkRow
            Get
                Return CType(Me.Rows(index),Food_Allergen_LinkRow)
            End Get
        End Property

        Public Event Food_Allergen_LinkRowChanging As Food_Allergen_LinkRowChangeEventHandler

        Public Event Food_Allergen_LinkRowChanged As Food_Allergen_LinkRowChangeEventHandler

        Public Event Food_Allergen_LinkRowDeleting As Food_Allergen_LinkRowChangeEventHandler

        Public Event Food_Allergen_LinkRowDeleted As Food_Allergen_LinkRowChangeEventHandler

        Public Overloads Sub AddFood_Allergen_LinkRow(ByVal row As Food_Allergen_LinkRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Food_Allergen_LinkDataTable = CType(MyBase.Clone,Food_Allergen_LinkDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Food_Allergen_LinkDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewFood_Allergen_LinkRow() As Food_Allergen_LinkRow
            Return CType(Me.NewRow,Food_Allergen_LinkRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Food_Allergen_LinkRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Food_Allergen_LinkRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Food_Allergen_LinkRowChanged(Me, New Food_Allergen_LinkRowChangeEvent(CType(e.Row,Food_Allergen_LinkRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Food_Allergen_LinkRowChanging(Me, New Food_Allergen_LinkRowChangeEvent(CType(e.Row,Food_Allergen_LinkRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Food_Allergen_LinkRowDeleted(Me, New Food_Allergen_LinkRowChangeEvent(CType(e.Row,Food_Allergen_LinkRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Food_Allergen_LinkRowDeleting(Me, New Food_Allergen_LinkRowChangeEvent(CType(e.Row,Food_Allergen_LinkRow), e.Action))
        End Sub

        Public Sub RemoveFood_Allergen_LinkRow(ByVal row As Food_Allergen_LinkRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MeatCutsDataTable
        Private columnID As Global.System.Data.DataColumn

        Private columnFoodCode As Global.System.Data.DataColumn

        Private columnFoodGroup As Global.System.Data.DataColumn

        Private columnFoodName As Global.System.Data.DataColumn

        Private columnKCALS As Global.System.Data.DataColumn

        Private columnKJ As Global.System.Data.DataColumn

        Private columnCHO As Global.System.Data.DataColumn

        Private columnPROT As Global.System.Data.DataColumn

        Private columnSTAR As Global.System.Data.DataColumn

        Private columnTOTSUG As Global.System.Data.DataColumn

        Private columnFAT As Global.System.Data.DataColumn

        Private columnMONOFOD As Global.System.Data.DataColumn

        Private columnSATFOD As Global.System.Data.DataColumn

        Private columnFODTRANS As Global.System.Data.DataColumn

        Private columnPOLYFOD As Global.System.Data.DataColumn

        Private columnNA As Global.System.Data.DataColumn

        Private columntotnit As Global.System.Data.DataColumn

        Private columnWATER As Global.System.Data.DataColumn

        Private columnchol As Global.System.Data.DataColumn

        Private columnCA As Global.System.Data.DataColumn

        Private columnK As Global.System.Data.DataColumn

        Private columnMG As Global.System.Data.DataColumn

        Private columnFE As Global.System.Data.DataColumn

        Private columnp As Global.System.Data.DataColumn

        Private columnCU As Global.System.Data.DataColumn

        Private columnCL As Global.System.Data.DataColumn

        Private columnZN As Global.System.Data.DataColumn

        Private columnMN As Global.System.Data.DataColumn

        Private columnI As Global.System.Data.DataColumn

        Private columnSE As Global.System.Data.DataColumn

        Private columnCAREQU As Global.System.Data.DataColumn

        Private columnRET As Global.System.Data.DataColumn

        Private columnVITD As Global.System.Data.DataColumn

        Private columnTHIA As Global.System.Data.DataColumn

        Private columnVITE As Global.System.Data.DataColumn

        Private columnNIAC As Global.System.Data.DataColumn

        Private columnRIBO As Global.System.Data.DataColumn

        Private columnTRYP60 As Global.System.Data.DataColumn

        Private columnVITB12 As Global.System.Data.DataColumn

        Private columnVITB6 As Global.System.Data.DataColumn

        Private columnFOLT As Global.System.Data.DataColumn

        Private columnBIOT As Global.System.Data.DataColumn

        Private columnPANTO As Global.System.Data.DataColumn

        Private columnVITC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MeatCuts"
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

        Public ReadOnly Property FoodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodCode
            End Get
        End Property

        Public ReadOnly Property FoodGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodGroup
            End Get
        End Property

        Public ReadOnly Property FoodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodName
            End Get
        End Property

        Public ReadOnly Property KCALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKCALS
            End Get
        End Property

        Public ReadOnly Property KJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJ
            End Get
        End Property

        Public ReadOnly Property CHOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHO
            End Get
        End Property

        Public ReadOnly Property PROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROT
            End Get
        End Property

        Public ReadOnly Property STARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAR
            End Get
        End Property

        Public ReadOnly Property TOTSUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTSUG
            End Get
        End Property

        Public ReadOnly Property FATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAT
            End Get
        End Property

        Public ReadOnly Property MONOFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFOD
            End Get
        End Property

        Public ReadOnly Property SATFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFOD
            End Get
        End Property

        Public ReadOnly Property FODTRANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFODTRANS
            End Get
        End Property

        Public ReadOnly Property POLYFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFOD
            End Get
        End Property

        Public ReadOnly Property NAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNA
            End Get
        End Property

        Public ReadOnly Property totnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotnit
            End Get
        End Property

        Public ReadOnly Property WATERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWATER
            End Get
        End Property

        Public ReadOnly Property cholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchol
            End Get
        End Property

        Public ReadOnly Property CAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCA
            End Get
        End Property

        Public ReadOnly Property KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK
            End Get
        End Property

        Public ReadOnly Property MGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMG
            End Get
        End Property

        Public ReadOnly Property FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFE
            End Get
        End Property

        Public ReadOnly Property pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp
            End Get
        End Property

        Public ReadOnly Property CUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCU
            End Get
        End Property

        Public ReadOnly Property CLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCL
            End Get
        End Property

        Public ReadOnly Property ZNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZN
            End Get
        End Property

        Public ReadOnly Property MNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMN
            End Get
        End Property

        Public ReadOnly Property IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI
            End Get
        End Property

        Public ReadOnly Property SEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSE
            End Get
        End Property

        Public ReadOnly Property CAREQUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAREQU
            End Get
        End Property

        Public ReadOnly Property RETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRET
            End Get
        End Property

        Public ReadOnly Property VITDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITD
            End Get
        End Property

        Public ReadOnly Property THIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTHIA
            End Get
        End Property

        Public ReadOnly Property VITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITE
            End Get
        End Property

        Public ReadOnly Property NIACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIAC
            End Get
        End Property

        Public ReadOnly Property RIBOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIBO
            End Get
        End Property

        Public ReadOnly Property TRYP60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRYP60
            End Get
        End Property

        Public ReadOnly Property VITB12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB12
            End Get
        End Property

        Public ReadOnly Property VITB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITB6
            End Get
        End Property

        Public ReadOnly Property FOLTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOLT
            End Get
        End Property

        Public ReadOnly Property BIOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIOT
            End Get
        End Property

        Public ReadOnly Property PANTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPANTO
            End Get
        End Property

        Public ReadOnly Property VITCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVITC
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MeatCutsRow
            Get
                Return CType(Me.Rows(index),MeatCutsRow)
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFoodCode = MyBase.Columns("FoodCode")
            Me.columnFoodGroup = MyBase.Columns("FoodGroup")
            Me.columnFoodName = MyBase.Columns("FoodName")
            Me.columnKCALS = MyBase.Columns("KCALS")
            Me.columnKJ = MyBase.Columns("KJ")
            Me.columnCHO = MyBase.Columns("CHO")
            Me.columnPROT = MyBase.Columns("PROT")
            Me.columnSTAR = MyBase.Columns("STAR")
            Me.columnTOTSUG = MyBase.Columns("TOTSUG")
            Me.columnFAT = MyBase.Columns("FAT")
            Me.columnMONOFOD = MyBase.Columns("MONOFOD")
            Me.columnSATFOD = MyBase.Columns("SATFOD")
            Me.columnFODTRANS = MyBase.Columns("FODTRANS")
            Me.columnPOLYFOD = MyBase.Columns("POLYFOD")
            Me.columnNA = MyBase.Columns("NA")
            Me.columntotnit = MyBase.Columns("totnit")
            Me.columnWATER = MyBase.Columns("WATER")
            Me.columnchol = MyBase.Columns("chol")
            Me.columnCA = MyBase.Columns("CA")
            Me.columnK = MyBase.Columns("K")
            Me.columnMG = MyBase.Columns("MG")
            Me.columnFE = MyBase.Columns("FE")
            Me.columnp = MyBase.Columns("p")
            Me.columnCU = MyBase.Columns("CU")
            Me.columnCL = MyBase.Columns("CL")
            Me.columnZN = MyBase.Columns("ZN")
            Me.columnMN = MyBase.Columns("MN")
            Me.columnI = MyBase.Columns("I")
            Me.columnSE = MyBase.Columns("SE")
            Me.columnCAREQU = MyBase.Columns("CAREQU")
            Me.columnRET = MyBase.Columns("RET")
            Me.columnVITD = MyBase.Columns("VITD")
            Me.columnTHIA = MyBase.Columns("THIA")
            Me.columnVITE = MyBase.Columns("VITE")
            Me.columnNIAC = MyBase.Columns("NIAC")
            Me.columnRIBO = MyBase.Columns("RIBO")
            Me.columnTRYP60 = MyBase.Columns("TRYP60")
            Me.columnVITB12 = MyBase.Columns("VITB12")
            Me.columnVITB6 = MyBase.Columns("VITB6")
            Me.columnFOLT = MyBase.Columns("FOLT")
            Me.columnBIOT = MyBase.Columns("BIOT")
            Me.columnPANTO = MyBase.Columns("PANTO")
            Me.columnVITC = MyBase.Columns("VITC")
        End Sub

        Private Sub InitClass()
            Me.columnID = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnFoodCode = MyBase.Columns.Add("FoodCode", GetType(String))
            Me.columnFoodGroup = MyBase.Columns.Add("FoodGroup", GetType(String))
            Me.columnFoodName = MyBase.Columns.Add("FoodName", GetType(String))
            Me.columnKCALS = MyBase.Columns.Add("KCALS", GetType(String))
            Me.columnKJ = MyBase.Columns.Add("KJ", GetType(String))
            Me.columnCHO = MyBase.Columns.Add("CHO", GetType(String))
            Me.columnPROT = MyBase.Columns.Add("PROT", GetType(String))
            Me.columnSTAR = MyBase.Columns.Add("STAR", GetType(String))
            Me.columnTOTSUG = MyBase.Columns.Add("TOTSUG", GetType(String))
            Me.columnFAT = MyBase.Columns.Add("FAT", GetType(String))
            Me.columnMONOFOD = MyBase.Columns.Add("MONOFOD", GetType(String))
            Me.columnSATFOD = MyBase.Columns.Add("SATFOD", GetType(String))
            Me.columnFODTRANS = MyBase.Columns.Add("FODTRANS", GetType(String))
            Me.columnPOLYFOD = MyBase.Columns.Add("POLYFOD", GetType(String))
            Me.columnNA = MyBase.Columns.Add("NA", GetType(String))
            Me.columntotnit = MyBase.Columns.Add("totnit", GetType(String))
            Me.columnWATER = MyBase.Columns.Add("WATER", GetType(String))
            Me.columnchol = MyBase.Columns.Add("chol", GetType(String))
            Me.columnCA = MyBase.Columns.Add("CA", GetType(String))
            Me.columnK = MyBase.Columns.Add("K", GetType(String))
            Me.columnMG = MyBase.Columns.Add("MG", GetType(String))
            Me.columnFE = MyBase.Columns.Add("FE", GetType(String))
            Me.columnp = MyBase.Columns.Add("p", GetType(String))
            Me.columnCU = MyBase.Columns.Add("CU", GetType(String))
            Me.columnCL = MyBase.Columns.Add("CL", GetType(String))
            Me.columnZN = MyBase.Columns.Add("ZN", GetType(String))
            Me.columnMN = MyBase.Columns.Add("MN", GetType(String))
            Me.columnI = MyBase.Columns.Add("I", GetType(String))
            Me.columnSE = MyBase.Columns.Add("SE", GetType(String))
            Me.columnCAREQU = MyBase.Columns.Add("CAREQU", GetType(String))
            Me.columnRET = MyBase.Columns.Add("RET", GetType(String))
            Me.columnVITD = MyBase.Columns.Add("VITD", GetType(String))
            Me.columnTHIA = MyBase.Columns.Add("THIA", GetType(String))
            Me.columnVITE = MyBase.Columns.Add("VITE", GetType(String))
            Me.columnNIAC = MyBase.Columns.Add("NIAC", GetType(String))
            Me.columnRIBO = MyBase.Columns.Add("RIBO", GetType(String))
            Me.columnTRYP60 = MyBase.Columns.Add("TRYP60", GetType(String))
            Me.columnVITB12 = MyBase.Columns.Add("VITB12", GetType(String))
            Me.columnVITB6 = MyBase.Columns.Add("VITB6", GetType(String))
            Me.columnFOLT = MyBase.Columns.Add("FOLT", GetType(String))
            Me.columnBIOT = MyBase.Columns.Add("BIOT", GetType(String))
            Me.columnPANTO = MyBase.Columns.Add("PANTO", GetType(String))
            Me.columnVITC = MyBase.Columns.Add("VITC", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewMeatCutsRow() As MeatCutsRow
            Return CType(Me.NewRow,MeatCutsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MeatCutsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MeatCutsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MeatCutsRowChanged(Me, New MeatCutsRowChangeEvent(CType(e.Row,MeatCutsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MeatCutsRowChanging(Me, New MeatCutsRowChangeEvent(CType(e.Row,MeatCutsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MeatCutsRowDeleted(Me, New MeatCutsRowChangeEvent(CType(e.Row,MeatCutsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MeatCutsRowDeleting(Me, New MeatCutsRowChangeEvent(CType(e.Row,MeatCutsRow), e.Action))
        End Sub

        Public Sub RemoveMeatCutsRow(ByVal row As MeatCutsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Generic_AdviceDataTable
        Inherits Global.System.Data.TypedTableBase(Of Generic_AdviceRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "Generic_Advice"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Generic_AdviceRow
            Get
                Return CType(Me.Rows(index),Generic_AdviceRow)
            End Get
        End Property

        Public Event Generic_AdviceRowChanging As Generic_AdviceRowChangeEventHandler

        Public Event Generic_AdviceRowChanged As Generic_AdviceRowChangeEventHandler

        Public Event Generic_AdviceRowDeleting As Generic_AdviceRowChangeEventHandler

        Public Event Generic_AdviceRowDeleted As Generic_AdviceRowChangeEventHandler

        Public Overloads Sub AddGeneric_AdviceRow(ByVal row As Generic_AdviceRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Generic_AdviceDataTable = CType(MyBase.Clone,Generic_AdviceDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Generic_AdviceDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewGeneric_AdviceRow() As Generic_AdviceRow
            Return CType(Me.NewRow,Generic_AdviceRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Generic_AdviceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Generic_AdviceRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Generic_AdviceRowChanged(Me, New Generic_AdviceRowChangeEvent(CType(e.Row,Generic_AdviceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Generic_AdviceRowChanging(Me, New Generic_AdviceRowChangeEvent(CType(e.Row,Generic_AdviceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Generic_AdviceRowDeleted(Me, New Generic_AdviceRowChangeEvent(CType(e.Row,Generic_AdviceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Generic_AdviceRowDeleting(Me, New Generic_AdviceRowChangeEvent(CType(e.Row,Generic_AdviceRow), e.Action))
        End Sub

        Public Sub RemoveGeneric_AdviceRow(ByVal row As Generic_AdviceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class meatDataTable
        Private columnFoodGroup As Global.System.Data.DataColumn

        Private columnFoodName As Global.System.Data.DataColumn

        Private columnKCALS As Global.System.Data.DataColumn

        Private columnKJ As Global.System.Data.DataColumn

        Private columnPROT As Global.System.Data.DataColumn

        Private columnCHO As Global.System.Data.DataColumn

        Private columnTOTSUG As Global.System.Data.DataColumn

        Private columnSTAR As Global.System.Data.DataColumn

        Private columnFAT As Global.System.Data.DataColumn

        Private columnSATFOD As Global.System.Data.DataColumn

        Private columnMONOFOD As Global.System.Data.DataColumn

        Private columnPOLYFOD As Global.System.Data.DataColumn

        Private columnFODTRANS As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "meat"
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

        Public ReadOnly Property FoodGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodGroup
            End Get
        End Property

        Public ReadOnly Property FoodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodName
            End Get
        End Property

        Public ReadOnly Property KCALSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKCALS
            End Get
        End Property

        Public ReadOnly Property KJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJ
            End Get
        End Property

        Public ReadOnly Property PROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROT
            End Get
        End Property

        Public ReadOnly Property CHOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHO
            End Get
        End Property

        Public ReadOnly Property TOTSUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTSUG
            End Get
        End Property

        Public ReadOnly Property STARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAR
            End Get
        End Property

        Public ReadOnly Property FATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAT
            End Get
        End Property

        Public ReadOnly Property SATFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFOD
            End Get
        End Property

        Public ReadOnly Property MONOFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONOFOD
            End Get
        End Property

        Public ReadOnly Property POLYFODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOLYFOD
            End Get
        End Property

        Public ReadOnly Property FODTRANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFODTRANS
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnFoodGroup = MyBase.Columns("FoodGroup")
            Me.columnFoodName = MyBase.Columns("FoodName")
            Me.columnKCALS = MyBase.Columns("KCALS")
            Me.columnKJ = MyBase.Columns("KJ")
            Me.columnPROT = MyBase.Columns("PROT")
            Me.columnCHO = MyBase.Columns("CHO")
            Me.columnTOTSUG = MyBase.Columns("TOTSUG")
            Me.columnSTAR = MyBase.Columns("STAR")
            Me.columnFAT = MyBase.Columns("FAT")
            Me.columnSATFOD = MyBase.Columns("SATFOD")
            Me.columnMONOFOD = MyBase.Columns("MONOFOD")
            Me.columnPOLYFOD = MyBase.Columns("POLYFOD")
            Me.columnFODTRANS = MyBase.Columns("FODTRANS")
            Me.columnNA = MyBase.Columns("NA")
            Me.columnWATER = MyBase.Columns("WATER")
            Me.columntotnit = MyBase.Columns("totnit")
            Me.columnchol = MyBase.Columns("chol")
            Me.columnK = MyBase.Columns("K")
            Me.columnCA = MyBase.Columns("CA")
            Me.columnMG = MyBase.Columns("MG")
            Me.columnp = MyBase.Columns("p")
            Me.columnFE = MyBase.Columns("FE")
            Me.columnCU = MyBase.Columns("CU")
            Me.columnZN = MyBase.Columns("ZN")
            Me.columnCL = MyBase.Columns("CL")
            Me.columnMN = MyBase.Columns("MN")
            Me.columnSE = MyBase.Columns("SE")
            Me.columnI = MyBase.Columns("I")
            Me.columnRET = MyBase.Columns("RET")
            Me.columnCAREQU = MyBase.Columns("CAREQU")
            Me.columnVITD = MyBase.Columns("VITD")
            Me.columnVITE = MyBase.Columns("VITE")
            Me.columnTHIA = MyBase.Columns("THIA")
            Me.columnRIBO = MyBase.Columns("RIBO")
            Me.columnNIAC = MyBase.Columns("NIAC")
            Me.columnTRYP60 = MyBase.Columns("TRYP60")
            Me.columnVITB6 = MyBase.Columns("VITB6")
            Me.columnVITB12 = MyBase.Columns("VITB12")
            Me.columnFOLT = MyBase.Columns("FOLT")
            Me.columnPANTO = MyBase.Columns("PANTO")
            Me.columnBIOT = MyBase.Columns("BIOT")
            Me.columnVITC = MyBase.Columns("VITC")
        End Sub

        Private Sub InitClass()
            Me.columnFoodGroup = MyBase.Columns.Add("FoodGroup", GetType(String))
            Me.columnFoodName = MyBase.Columns.Add("FoodName", GetType(String))
            Me.columnKCALS = MyBase.Columns.Add("KCALS", GetType(String))
            Me.columnKJ = MyBase.Columns.Add("KJ", GetType(String))
            Me.columnPROT = MyBase.Columns.Add("PROT", GetType(String))
            Me.columnCHO = MyBase.Columns.Add("CHO", GetType(String))
            Me.columnTOTSUG = MyBase.Columns.Add("TOTSUG", GetType(String))
            Me.columnSTAR = MyBase.Columns.Add("STAR", GetType(String))
            Me.columnFAT = MyBase.Columns.Add("FAT", GetType(String))
            Me.columnSATFOD = MyBase.Columns.Add("SATFOD", GetType(String))
            Me.columnMONOFOD = MyBase.Columns.Add("MONOFOD", GetType(String))
            Me.columnPOLYFOD = MyBase.Columns.Add("POLYFOD", GetType(String))
            Me.columnFODTRANS = MyBase.Columns.Add("FODTRANS", GetType(String))
            Me.columnNA = MyBase.Columns.Add("NA", GetType(String))
            Me.columnWATER = MyBase.Columns.Add("WATER", GetType(String))
            Me.columntotnit = MyBase.Columns.Add("totnit", GetType(String))
            Me.columnchol = MyBase.Columns.Add("chol", GetType(String))
            Me.columnK = MyBase.Columns.Add("K", GetType(String))
            Me.columnCA = MyBase.Columns.Add("CA", GetType(String))
            Me.columnMG = MyBase.Columns.Add("MG", GetType(String))
            Me.columnp = MyBase.Columns.Add("p", GetType(String))
            Me.columnFE = MyBase.Columns.Add("FE", GetType(String))
            Me.columnCU = MyBase.Columns.Add("CU", GetType(String))
            Me.columnZN = MyBase.Columns.Add("ZN", GetType(String))
            Me.columnCL = MyBase.Columns.Add("CL", GetType(String))
            Me.columnMN = MyBase.Columns.Add("MN", GetType(String))
            Me.columnSE = MyBase.Columns.Add("SE", GetType(String))
            Me.columnI = MyBase.Columns.Add("I", GetType(String))
            Me.columnRET = MyBase.Columns.Add("RET", GetType(String))
            Me.columnCAREQU = MyBase.Columns.Add("CAREQU", GetType(String))
            Me.columnVITD = MyBase.Columns.Add("VITD", GetType(String))
            Me.columnVITE = MyBase.Columns.Add("VITE", GetType(String))
            Me.columnTHIA = MyBase.Columns.Add("THIA", GetType(String))
            Me.columnRIBO = MyBase.Columns.Add("RIBO", GetType(String))
            Me.columnNIAC = MyBase.Columns.Add("NIAC", GetType(String))
            Me.columnTRYP60 = MyBase.Columns.Add("TRYP60", GetType(String))
            Me.columnVITB6 = MyBase.Columns.Add("VITB6", GetType(String))
            Me.columnVITB12 = MyBase.Columns.Add("VITB12", GetType(String))
            Me.columnFOLT = MyBase.Columns.Add("FOLT", GetType(String))
            Me.columnPANTO = MyBase.Columns.Add("PANTO", GetType(String))
            Me.columnBIOT = MyBase.Columns.Add("BIOT", GetType(String))
            Me.columnVITC = MyBase.Columns.Add("VITC", GetType(String))
        End Sub

        Public Function NewmeatRow() As meatRow
            Return CType(Me.NewRow,meatRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New meatRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(meatRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent meatRowChanged(Me, New meatRowChangeEvent(CType(e.Row,meatRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent meatRowChanging(Me, New meatRowChangeEvent(CType(e.Row,meatRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent meatRowDeleted(Me, New meatRowChangeEvent(CType(e.Row,meatRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent meatRowDeleting(Me, New meatRowChangeEvent(CType(e.Row,meatRow), e.Action))
        End Sub

        Public Sub RemovemeatRow(ByVal row As meatRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class qryFoodList1DataTable
        Inherits Global.System.Data.TypedTableBase(Of qryFoodList1Row)
        Public Sub New()
            MyBase.New
            Me.TableName = "qryFoodList1"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As qryFoodList1Row
            Get
                Return CType(Me.Rows(index),qryFoodList1Row)
            End Get
        End Property

        Public Event qryFoodList1RowChanging As qryFoodList1RowChangeEventHandler

        Public Event qryFoodList1RowChanged As qryFoodList1RowChangeEventHandler

        Public Event qryFoodList1RowDeleting As qryFoodList1RowChangeEventHandler

        Public Event qryFoodList1RowDeleted As qryFoodList1RowChangeEventHandler

        Public Overloads Sub AddqryFoodList1Row(ByVal row As qryFoodList1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryFoodList1DataTable = CType(MyBase.Clone,qryFoodList1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryFoodList1DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewqryFoodList1Row() As qryFoodList1Row
            Return CType(Me.NewRow,qryFoodList1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryFoodList1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryFoodList1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryFoodList1RowChanged(Me, New qryFoodList1RowChangeEvent(CType(e.Row,qryFoodList1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryFoodList1RowChanging(Me, New qryFoodList1RowChangeEvent(CType(e.Row,qryFoodList1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryFoodList1RowDeleted(Me, New qryFoodList1RowChangeEvent(CType(e.Row,qryFoodList1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryFoodList1RowDeleting(Me, New qryFoodList1RowChangeEvent(CType(e.Row,qryFoodList1Row), e.Action))
        End Sub

        Public Sub RemoveqryFoodList1Row(ByVal row As qryFoodList1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class qryFoodList2DataTable
        Inherits Global.System.Data.TypedTableBase(Of qryFoodList2Row)
        Public Sub New()
            MyBase.New
            Me.TableName = "qryFoodList2"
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As qryFoodList2Row
            Get
                Return CType(Me.Rows(index),qryFoodList2Row)
            End Get
        End Property

        Public Event qryFoodList2RowChanging As qryFoodList2RowChangeEventHandler

        Public Event qryFoodList2RowChanged As qryFoodList2RowChangeEventHandler

        Public Event qryFoodList2RowDeleting As qryFoodList2RowChangeEventHandler

        Public Event qryFoodList2RowDeleted As qryFoodList2RowChangeEventHandler

        Public Overloads Sub AddqryFoodList2Row(ByVal row As qryFoodList2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryFoodList2DataTable = CType(MyBase.Clone,qryFoodList2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryFoodList2DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewqryFoodList2Row() As qryFoodList2Row
            Return CType(Me.NewRow,qryFoodList2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryFoodList2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryFoodList2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryFoodList2RowChanged(Me, New qryFoodList2RowChangeEvent(CType(e.Row,qryFoodList2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryFoodList2RowChanging(Me, New qryFoodList2RowChangeEvent(CType(e.Row,qryFoodList2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryFoodList2RowDeleted(Me, New qryFoodList2RowChangeEvent(CType(e.Row,qryFoodList2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryFoodList2RowDeleting(Me, New qryFoodList2RowChangeEvent(CType(e.Row,qryFoodList2Row), e.Action))
        End Sub

        Public Sub RemoveqryFoodList2Row(ByVal row As qryFoodList2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FactorsRow
        Inherits Global.System.Data.DataRow
        Private tableFactors As FactorsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFactors = CType(Me.Table,FactorsDataTable)
        End Sub
    End Class

    Partial Public Class FoodRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFood = CType(Me.Table,FoodDataTable)
        End Sub
    End Class

    Partial Public Class InorganicsRow
        Inherits Global.System.Data.DataRow
        Private tableInorganics As InorganicsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInorganics = CType(Me.Table,InorganicsDataTable)
        End Sub
    End Class

    Partial Public Class LabellingRow
        Inherits Global.System.Data.DataRow
        Private tableLabelling As LabellingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLabelling = CType(Me.Table,LabellingDataTable)
        End Sub
    End Class

    Partial Public Class OFA_per_100gFoodRow
        Inherits Global.System.Data.DataRow
        Private tableOFA_per_100gFood As OFA_per_100gFoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOFA_per_100gFood = CType(Me.Table,OFA_per_100gFoodDataTable)
        End Sub
    End Class

    Partial Public Class Organic_AcidsRow
        Inherits Global.System.Data.DataRow
        Private tableOrganic_Acids As Organic_AcidsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrganic_Acids = CType(Me.Table,Organic_AcidsDataTable)
        End Sub
    End Class

    Partial Public Class PhytosterolsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePhytosterols = CType(Me.Table,PhytosterolsDataTable)
        End Sub
    End Class

    Partial Public Class PUFA_per_100gFARow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePUFA_per_100gFA = CType(Me.Table,PUFA_per_100gFADataTable)
        End Sub
    End Class

    Partial Public Class Vitamin_FractionsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVitamin_Fractions = CType(Me.Table,Vitamin_FractionsDataTable)
        End Sub
    End Class

    Partial Public Class VitaminsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVitamins = CType(Me.Table,VitaminsDataTable)
        End Sub
    End Class

    Partial Public Class qryFoodListRow
        Inherits Global.System.Data.DataRow
        Private tableqryFoodList As qryFoodListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryFoodList = CType(Me.Table,qryFoodListDataTable)
        End Sub
    End Class

    Partial Public Class CompanyRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompany = CType(Me.Table,CompanyDataTable)
        End Sub
    End Class

    Partial Public Class Supplemental_Food_InformationRow
        Inherits Global.System.Data.DataRow
        Private tableSupplemental_Food_Information As Supplemental_Food_InformationDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSupplemental_Food_Information = CType(Me.Table,Supplemental_Food_InformationDataTable)
        End Sub
    End Class

    Partial Public Class VersionRow
        Inherits Global.System.Data.DataRow
        Private tableVersion As VersionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVersion = CType(Me.Table,VersionDataTable)
        End Sub
    End Class

    Partial Public Class AllergensRow
        Inherits Global.System.Data.DataRow
        Private tableAllergens As AllergensDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAllergens = CType(Me.Table,AllergensDataTable)
        End Sub
    End Class

    Partial Public Class Food_Allergen_LinkRow
        Inherits Global.System.Data.DataRow
        Private tableFood_Allergen_Link As Food_Allergen_LinkDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFood_Allergen_Link = CType(Me.Table,Food_Allergen_LinkDataTable)
        End Sub
    End Class

    Partial Public Class MeatCutsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMeatCuts = CType(Me.Table,MeatCutsDataTable)
        End Sub
    End Class

    Partial Public Class Generic_AdviceRow
        Inherits Global.System.Data.DataRow
        Private tableGeneric_Advice As Generic_AdviceDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGeneric_Advice = CType(Me.Table,Generic_AdviceDataTable)
        End Sub
    End Class

    Partial Public Class meatRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemeat = CType(Me.Table,meatDataTable)
        End Sub
    End Class

    Partial Public Class qryFoodList1Row
        Inherits Global.System.Data.DataRow
        Private tableqryFoodList1 As qryFoodList1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryFoodList1 = CType(Me.Table,qryFoodList1DataTable)
        End Sub
    End Class

    Partial Public Class qryFoodList2Row
        Inherits Global.System.Data.DataRow
        Private tableqryFoodList2 As qryFoodList2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryFoodList2 = CType(Me.Table,qryFoodList2DataTable)
        End Sub
    End Class

    Public Class FactorsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FactorsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FactorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FactorsRow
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

    Public Class FoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FoodRow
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

    Public Class Food_GroupsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Food_GroupsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Food_GroupsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Food_GroupsRow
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

    Public Class InorganicsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As InorganicsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As InorganicsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As InorganicsRow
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

    Public Class LabellingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As LabellingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LabellingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LabellingRow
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

    Public Class MUFA_per_100FARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MUFA_per_100FARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MUFA_per_100FARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MUFA_per_100FARow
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

    Public Class MUFA_per_100gFoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MUFA_per_100gFoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MUFA_per_100gFoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MUFA_per_100gFoodRow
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

    Public Class Nutrient_FootnotesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Nutrient_FootnotesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Nutrient_FootnotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Nutrient_FootnotesRow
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

    Public Class OFA_per_100gFoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As OFA_per_100gFoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As OFA_per_100gFoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As OFA_per_100gFoodRow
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

    Public Class Organic_AcidsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Organic_AcidsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Organic_AcidsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Organic_AcidsRow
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

    Public Class PhytosterolsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PhytosterolsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PhytosterolsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PhytosterolsRow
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

    Public Class ProximatesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProximatesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ProximatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ProximatesRow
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

    Public Class PUFA_per_100gFARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PUFA_per_100gFARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PUFA_per_100gFARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PUFA_per_100gFARow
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

    Public Class PUFA_per_100gFoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PUFA_per_100gFoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PUFA_per_100gFoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PUFA_per_100gFoodRow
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

    Public Class SFA_per_100gFARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SFA_per_100gFARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SFA_per_100gFARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SFA_per_100gFARow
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

    Public Class SFA_per_100gFoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SFA_per_100gFoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SFA_per_100gFoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SFA_per_100gFoodRow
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

    Public Class Vitamin_FractionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vitamin_FractionsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vitamin_FractionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Vitamin_FractionsRow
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

    Public Class VitaminsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VitaminsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VitaminsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VitaminsRow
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

    Public Class qryFoodListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As qryFoodListRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qryFoodListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qryFoodListRow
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

    Public Class CompanyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CompanyRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CompanyRow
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

    Public Class Supplemental_Food_InformationRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Supplemental_Food_InformationRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Supplemental_Food_InformationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Supplemental_Food_InformationRow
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

    Public Class VersionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VersionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VersionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VersionRow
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

    Public Class AllergensRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AllergensRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AllergensRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AllergensRow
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

    Public Class Food_Allergen_LinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Food_Allergen_LinkRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Food_Allergen_LinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Food_Allergen_LinkRow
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

    Public Class MeatCutsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MeatCutsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MeatCutsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MeatCutsRow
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

    Public Class Generic_AdviceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Generic_AdviceRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Generic_AdviceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Generic_AdviceRow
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

    Public Class meatRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As meatRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As meatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As meatRow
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

    Public Class qryFoodList1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As qryFoodList1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qryFoodList1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qryFoodList1Row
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

    Public Class qryFoodList2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As qryFoodList2Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qryFoodList2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qryFoodList2Row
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

Namespace ___zalroto
    Partial Public NotInheritable Class CompositionForm
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso _components IsNot Nothing Then
                    _components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me._components = New System.ComponentModel.Container()
            Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea15 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea16 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Dim ChartArea17 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
            Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
            Me.tabControlInfo = New System.Windows.Forms.TabControl()
            Me.tabFactors = New System.Windows.Forms.TabPage()
            Me.tabProximates = New System.Windows.Forms.TabPage()
            Me.tabInorganics = New System.Windows.Forms.TabPage()
            Me.tabVitamins = New System.Windows.Forms.TabPage()
            Me.tabVitaminFractions = New System.Windows.Forms.TabPage()
            Me.tabSFAper100gFA = New System.Windows.Forms.TabPage()
            Me.tabSFAper100gFood = New System.Windows.Forms.TabPage()
            Me.tabMUFAper100gFA = New System.Windows.Forms.TabPage()
            Me.tabMUFAper100gFood = New System.Windows.Forms.TabPage()
            Me.tabPUFAper100gFA = New System.Windows.Forms.TabPage()
            Me.tabPUFAper100gFood = New System.Windows.Forms.TabPage()
            Me.tabOFAper100gFood = New System.Windows.Forms.TabPage()
            Me.tabPhytosterols = New System.Windows.Forms.TabPage()
            Me.tabOrganicAcids = New System.Windows.Forms.TabPage()
            Me.tabLabelling = New System.Windows.Forms.TabPage()
            Me.tabNotes = New System.Windows.Forms.TabPage()
            Me.tabInformation = New System.Windows.Forms.TabPage()
            Me.dgvFactors = New System.Windows.Forms.DataGridView()
            Me.dgvNotes = New System.Windows.Forms.DataGridView()
            Me.dgvInformation = New System.Windows.Forms.DataGridView()
            Me.FactorsDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FactorsValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FactorsFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.GroupName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FoodCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FoodName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FootNoteDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FootNoteREf = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FootNoteGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FootNoteConst = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.NutrientFootnote = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Value = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Panel2 = New System.Windows.Forms.Panel()
            Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer11 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer12 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer13 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer14 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer15 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer16 = New System.Windows.Forms.SplitContainer()
            Me.SplitContainer17 = New System.Windows.Forms.SplitContainer()
            Me.dgvProximates = New System.Windows.Forms.DataGridView()
            Me.ProximateName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ProximatePer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ProximateThisRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ProximatePerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ProximatesFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ProximatesTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.ProximatesOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvInorganics = New System.Windows.Forms.DataGridView()
            Me.InorganicName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.InorganicPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.InorganicPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.InorganicPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.InorganicsFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.InorganicsTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.InorganicsOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvVitamins = New System.Windows.Forms.DataGridView()
            Me.VitaminName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminsFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminsTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminsOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvVitaminFractions = New System.Windows.Forms.DataGridView()
            Me.VitaminFractionsName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminFractionsPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminFractionsPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminFractionsPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminFractionsFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminFractionsTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.VitaminFractionsOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvSFAper100gFA = New System.Windows.Forms.DataGridView()
            Me.SFAFAName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFAPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFAPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFAPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFAFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFATableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFAOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvSFAper100gFood = New System.Windows.Forms.DataGridView()
            Me.SFAFoodName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFoodPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFoodPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFoodPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFoodFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFoodTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.SFAFoodOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvMUFAper100gFA = New System.Windows.Forms.DataGridView()
            Me.MUFAFAName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFAPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFAPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFAPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFAFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFATableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFAOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvMUFAper100gFood = New System.Windows.Forms.DataGridView()
            Me.MUFAFoodName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFoodPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFoodPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFoodPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFoodFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFoodTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.MUFAFoodOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvPUFAper100gFA = New System.Windows.Forms.DataGridView()
            Me.PUFAFAName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFAPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFAPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFAPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFAFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFATableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFAOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvPUFAper100gFood = New System.Windows.Forms.DataGridView()
            Me.PUFAFoodName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFoodPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFoodPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFoodPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFoodFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFoodTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PUFAFoodOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvOFAper100gFood = New System.Windows.Forms.DataGridView()
            Me.OFAName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OFAPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OFAPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OFAPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OFAFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OFATableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OFAOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvPhytosterols = New System.Windows.Forms.DataGridView()
            Me.PhytosterolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PhytosterolPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PhytosterolPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PhytosterolPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PhytosterolsFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PhytosterolsTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.PhytosterolsOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvOrganicAcids = New System.Windows.Forms.DataGridView()
            Me.OrganicAcidName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OrganicAcidPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OrganicAcidPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OrganicAcidPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OrganicAcidsFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OrganicAcidsTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.OrganicAcidsOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.dgvLabelling = New System.Windows.Forms.DataGridView()
            Me.LabelName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LabelPer100g = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LabelPerRecipe = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LabelPerPortion = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LabellingFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LabellingTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.LabellingOriginalValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.chartProximates = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartInorganics = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartInorganics2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartVitamins = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartVitamins2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartVitaminFractions = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartVitaminFractions2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartSFAper100gFA = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartSFAper100gFood = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartMUFAper100gFA = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartMUFAper100gFood = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartPUFAper100gFA = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartPUFAper100gFood = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartOFAper100gFood = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartPhytosterols = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartOrganicAcids = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.chartLabelling = New System.Windows.Forms.DataVisualization.Charting.Chart()
            Me.tsComposition = New System.Windows.Forms.ToolStrip()
            Me.tsbSave = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
            Me.tsbVerify = New System.Windows.Forms.ToolStripButton()
            Me.tsbPrint = New System.Windows.Forms.ToolStripButton()
            Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
            Me.tsbFirstTab = New System.Windows.Forms.ToolStripButton()
            Me.tsbLastTab = New System.Windows.Forms.ToolStripButton()
            Me.mnuComposition = New System.Windows.Forms.MenuStrip()
            Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.PrintExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
            Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.CompositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.VerifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.FirstTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.LastTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
            Me.tabControlInfo.SuspendLayout()
            Me.tabFactors.SuspendLayout()
            Me.tabProximates.SuspendLayout()
            Me.tabInorganics.SuspendLayout()
            Me.tabVitamins.SuspendLayout()
            Me.tabVitaminFractions.SuspendLayout()
            Me.tabSFAper100gFA.SuspendLayout()
            Me.tabSFAper100gFood.SuspendLayout()
            Me.tabMUFAper100gFA.SuspendLayout()
            Me.tabMUFAper100gFood.SuspendLayout()
            Me.tabPUFAper100gFA.SuspendLayout()
            Me.tabPUFAper100gFood.SuspendLayout()
            Me.tabOFAper100gFood.SuspendLayout()
            Me.tabPhytosterols.SuspendLayout()
            Me.tabOrganicAcids.SuspendLayout()
            Me.tabLabelling.SuspendLayout()
            Me.tabNotes.SuspendLayout()
            Me.tabInformation.SuspendLayout()
            CType(Me.dgvFactors, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvNotes, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvInformation, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel2.SuspendLayout()
            CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer2.Panel1.SuspendLayout()
            Me.SplitContainer2.Panel2.SuspendLayout()
            Me.SplitContainer2.SuspendLayout()
            CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer4.Panel1.SuspendLayout()
            Me.SplitContainer4.Panel2.SuspendLayout()
            Me.SplitContainer4.SuspendLayout()
            CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer1.Panel1.SuspendLayout()
            Me.SplitContainer1.Panel2.SuspendLayout()
            Me.SplitContainer1.SuspendLayout()
            CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer3.Panel1.SuspendLayout()
            Me.SplitContainer3.Panel2.SuspendLayout()
            Me.SplitContainer3.SuspendLayout()
            CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer5.Panel1.SuspendLayout()
            Me.SplitContainer5.Panel2.SuspendLayout()
            Me.SplitContainer5.SuspendLayout()
            CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer6.Panel1.SuspendLayout()
            Me.SplitContainer6.Panel2.SuspendLayout()
            Me.SplitContainer6.SuspendLayout()
            CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer7.Panel1.SuspendLayout()
            Me.SplitContainer7.Panel2.SuspendLayout()
            Me.SplitContainer7.SuspendLayout()
            CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer8.Panel1.SuspendLayout()
            Me.SplitContainer8.Panel2.SuspendLayout()
            Me.SplitContainer8.SuspendLayout()
            CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer10.Panel1.SuspendLayout()
            Me.SplitContainer10.Panel2.SuspendLayout()
            Me.SplitContainer10.SuspendLayout()
            CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer11.Panel1.SuspendLayout()
            Me.SplitContainer11.Panel2.SuspendLayout()
            Me.SplitContainer11.SuspendLayout()
            CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer12.Panel1.SuspendLayout()
            Me.SplitContainer12.Panel2.SuspendLayout()
            Me.SplitContainer12.SuspendLayout()
            CType(Me.SplitContainer13, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer13.Panel1.SuspendLayout()
            Me.SplitContainer13.Panel2.SuspendLayout()
            Me.SplitContainer13.SuspendLayout()
            CType(Me.SplitContainer14, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer14.Panel1.SuspendLayout()
            Me.SplitContainer14.Panel2.SuspendLayout()
            Me.SplitContainer14.SuspendLayout()
            CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer9.Panel1.SuspendLayout()
            Me.SplitContainer9.Panel2.SuspendLayout()
            Me.SplitContainer9.SuspendLayout()
            CType(Me.SplitContainer15, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer15.Panel1.SuspendLayout()
            Me.SplitContainer15.Panel2.SuspendLayout()
            Me.SplitContainer15.SuspendLayout()
            CType(Me.SplitContainer16, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer16.Panel1.SuspendLayout()
            Me.SplitContainer16.Panel2.SuspendLayout()
            Me.SplitContainer16.SuspendLayout()
            CType(Me.SplitContainer17, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SplitContainer17.Panel1.SuspendLayout()
            Me.SplitContainer17.Panel2.SuspendLayout()
            Me.SplitContainer17.SuspendLayout()
            CType(Me.dgvProximates, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvInorganics, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvVitamins, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvVitaminFractions, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvSFAper100gFA, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvSFAper100gFood, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvMUFAper100gFA, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvMUFAper100gFood, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvPUFAper100gFA, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvPUFAper100gFood, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvOFAper100gFood, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvPhytosterols, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvOrganicAcids, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.dgvLabelling, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.tsComposition.SuspendLayout()
            Me.mnuComposition.SuspendLayout()
            Me.SuspendLayout()
            '
            'tabControlInfo
            '
            Me.tabControlInfo.Controls.Add(Me.tabFactors)
            Me.tabControlInfo.Controls.Add(Me.tabProximates)
            Me.tabControlInfo.Controls.Add(Me.tabInorganics)
            Me.tabControlInfo.Controls.Add(Me.tabVitamins)
            Me.tabControlInfo.Controls.Add(Me.tabVitaminFractions)
            Me.tabControlInfo.Controls.Add(Me.tabSFAper100gFA)
            Me.tabControlInfo.Controls.Add(Me.tabSFAper100gFood)
            Me.tabControlInfo.Controls.Add(Me.tabMUFAper100gFA)
            Me.tabControlInfo.Controls.Add(Me.tabMUFAper100gFood)
            Me.tabControlInfo.Controls.Add(Me.tabPUFAper100gFA)
            Me.tabControlInfo.Controls.Add(Me.tabPUFAper100gFood)
            Me.tabControlInfo.Controls.Add(Me.tabOFAper100gFood)
            Me.tabControlInfo.Controls.Add(Me.tabPhytosterols)
            Me.tabControlInfo.Controls.Add(Me.tabOrganicAcids)
            Me.tabControlInfo.Controls.Add(Me.tabLabelling)
            Me.tabControlInfo.Controls.Add(Me.tabNotes)
            Me.tabControlInfo.Controls.Add(Me.tabInformation)
            Me.tabControlInfo.Dock = System.Windows.Forms.DockStyle.Fill
            Me.tabControlInfo.Location = New System.Drawing.Point(0, 25)
            Me.tabControlInfo.Name = "tabControlInfo"
            Me.tabControlInfo.SelectedIndex = 0
            Me.tabControlInfo.Size = New System.Drawing.Size(884, 536)
            Me.tabControlInfo.TabIndex = 0
            '
            'tabFactors
            '
            Me.tabFactors.Controls.Add(Me.dgvFactors)
            Me.tabFactors.Location = New System.Drawing.Point(4, 22)
            Me.tabFactors.Name = Placeholder.DecodeText("K^]y^\KPML")
            Me.tabFactors.Padding = New System.Windows.Forms.Padding(3)
            Me.tabFactors.Size = New System.Drawing.Size(876, 510)
            Me.tabFactors.TabIndex = 0
            Me.tabFactors.Text = "Factors"
            Me.tabFactors.UseVisualStyleBackColor = True
            '
            'tabProximates
            '
            Me.tabProximates.Controls.Add(Me.SplitContainer2)
            Me.tabProximates.Location = New System.Drawing.Point(4, 22)
            Me.tabProximates.Name = "tabProximates"
            Me.tabProximates.Padding = New System.Windows.Forms.Padding(3)
            Me.tabProximates.Size = New System.Drawing.Size(876, 510)
            Me.tabProximates.TabIndex = 1
            Me.tabProximates.Text = "Proximates"
            Me.tabProximates.UseVisualStyleBackColor = True
            '
            'tabInorganics
            '
            Me.tabInorganics.Controls.Add(Me.SplitContainer4)
            Me.tabInorganics.Location = New System.Drawing.Point(4, 22)
            Me.tabInorganics.Name = "tabInorganics"
            Me.tabInorganics.Padding = New System.Windows.Forms.Padding(3)
            Me.tabInorganics.Size = New System.Drawing.Size(876, 510)
            Me.tabInorganics.TabIndex = 2
            Me.tabInorganics.Text = "Inorganics"
            Me.tabInorganics.UseVisualStyleBackColor = True
            '
            'tabVitamins
            '
            Me.tabVitamins.Controls.Add(Me.SplitContainer1)
            Me.tabVitamins.Location = New System.Drawing.Point(4, 22)
            Me.tabVitamins.Name = "tabVitamins"
            Me.tabVitamins.Padding = New System.Windows.Forms.Padding(3)
            Me.tabVitamins.Size = New System.Drawing.Size(876, 510)
            Me.tabVitamins.TabIndex = 3
            Me.tabVitamins.Text = "Vitamins"
            Me.tabVitamins.UseVisualStyleBackColor = True
            '
            'tabVitaminFractions
            '
            Me.tabVitaminFractions.Controls.Add(Me.SplitContainer3)
            Me.tabVitaminFractions.Location = New System.Drawing.Point(4, 22)
            Me.tabVitaminFractions.Name = "tabVitaminFractions"
            Me.tabVitaminFractions.Padding = New System.Windows.Forms.Padding(3)
            Me.tabVitaminFractions.Size = New System.Drawing.Size(876, 510)
            Me.tabVitaminFractions.TabIndex = 4
            Me.tabVitaminFractions.Text = "Vitamin Fractions"
            Me.tabVitaminFractions.UseVisualStyleBackColor = True
            '
            'tabSFAper100gFA
            '
            Me.tabSFAper100gFA.Controls.Add(Me.SplitContainer5)
            Me.tabSFAper100gFA.Location = New System.Drawing.Point(4, 22)
            Me.tabSFAper100gFA.Name = "tabSFAper100gFA"
            Me.tabSFAper100gFA.Padding = New System.Windows.Forms.Padding(3)
            Me.tabSFAper100gFA.Size = New System.Drawing.Size(876, 510)
            Me.tabSFAper100gFA.TabIndex = 5
            Me.tabSFAper100gFA.Text = "SFA per 100g FA"
            Me.tabSFAper100gFA.UseVisualStyleBackColor = True
            '
            'tabSFAper100gFood
            '
            Me.tabSFAper100gFood.Controls.Add(Me.SplitContainer6)
            Me.tabSFAper100gFood.Location = New System.Drawing.Point(4, 22)
            Me.tabSFAper100gFood.Name = "tabSFAper100gFood"
            Me.tabSFAper100gFood.Padding = New System.Windows.Forms.Padding(3)
            Me.tabSFAper100gFood.Size = New System.Drawing.Size(876, 510)
            Me.tabSFAper100gFood.TabIndex = 6
            Me.tabSFAper100gFood.Text = "SFA per 100g Food"
            Me.tabSFAper100gFood.UseVisualStyleBackColor = True
            '
            'tabMUFAper100gFA
            '
            Me.tabMUFAper100gFA.Controls.Add(Me.SplitContainer7)
            Me.tabMUFAper100gFA.Location = New System.Drawing.Point(4, 22)
            Me.tabMUFAper100gFA.Name = "tabMUFAper100gFA"
            Me.tabMUFAper100gFA.Padding = New System.Windows.Forms.Padding(3)
            Me.tabMUFAper100gFA.Size = New System.Drawing.Size(876, 510)
            Me.tabMUFAper100gFA.TabIndex = 7
            Me.tabMUFAper100gFA.Text = "MUFA per 100g FA"
            Me.tabMUFAper100gFA.UseVisualStyleBackColor = True
            '
            'tabMUFAper100gFood
            '
            Me.tabMUFAper100gFood.Controls.Add(Me.SplitContainer8)
            Me.tabMUFAper100gFood.Location = New System.Drawing.Point(4, 22)
            Me.tabMUFAper100gFood.Name = "tabMUFAper100gFood"
            Me.tabMUFAper100gFood.Padding = New System.Windows.Forms.Padding(3)
            Me.tabMUFAper100gFood.Size = New System.Drawing.Size(876, 510)
            Me.tabMUFAper100gFood.TabIndex = 8
            Me.tabMUFAper100gFood.Text = "MUFA per 100g Food"
            Me.tabMUFAper100gFood.UseVisualStyleBackColor = True
            '
            'tabPUFAper100gFA
            '
            Me.tabPUFAper100gFA.Controls.Add(Me.SplitContainer10)
            Me.tabPUFAper100gFA.Location = New System.Drawing.Point(4, 22)
            Me.tabPUFAper100gFA.Name = "tabPUFAper100gFA"
            Me.tabPUFAper100gFA.Padding = New System.Windows.Forms.Padding(3)
            Me.tabPUFAper100gFA.Size = New System.Drawing.Size(876, 510)
            Me.tabPUFAper100gFA.TabIndex = 9
            Me.tabPUFAper100gFA.Text = "PUFA per 100g FA"
            Me.tabPUFAper100gFA.UseVisualStyleBackColor = True
            '
            'tabPUFAper100gFood
            '
            Me.tabPUFAper100gFood.Controls.Add(Me.SplitContainer11)
            Me.tabPUFAper100gFood.Location = New System.Drawing.Point(4, 22)
            Me.tabPUFAper100gFood.Name = "tabPUFAper100gFood"
            Me.tabPUFAper100gFood.Padding = New System.Windows.Forms.Padding(3)
            Me.tabPUFAper100gFood.Size = New System.Drawing.Size(876, 510)
            Me.tabPUFAper100gFood.TabIndex = 10
            Me.tabPUFAper100gFood.Text = "PUFA per 100g Food"
            Me.tabPUFAper100gFood.UseVisualStyleBackColor = True
            '
            'tabOFAper100gFood
            '
            Me.tabOFAper100gFood.Controls.Add(Me.SplitContainer12)
            Me.tabOFAper100gFood.Location = New System.Drawing.Point(4, 22)
            Me.tabOFAper100gFood.Name = "tabOFAper100gFood"
            Me.tabOFAper100gFood.Padding = New System.Windows.Forms.Padding(3)
            Me.tabOFAper100gFood.Size = New System.Drawing.Size(876, 510)
            Me.tabOFAper100gFood.TabIndex = 11
            Me.tabOFAper100gFood.Text = "OFA per 100g Food"
            Me.tabOFAper100gFood.UseVisualStyleBackColor = True
            '
            'tabPhytosterols
            '
            Me.tabPhytosterols.Controls.Add(Me.SplitContainer13)
            Me.tabPhytosterols.Location = New System.Drawing.Point(4, 22)
            Me.tabPhytosterols.Name = "tabPhytosterols"
            Me.tabPhytosterols.Padding = New System.Windows.Forms.Padding(3)
            Me.tabPhytosterols.Size = New System.Drawing.Size(876, 510)
            Me.tabPhytosterols.TabIndex = 12
            Me.tabPhytosterols.Text = "Phytosterols"
            Me.tabPhytosterols.UseVisualStyleBackColor = True
            '
            'tabOrganicAcids
            '
            Me.tabOrganicAcids.Controls.Add(Me.SplitContainer14)
            Me.tabOrganicAcids.Location = New System.Drawing.Point(4, 22)
            Me.tabOrganicAcids.Name = "tabOrganicAcids"
            Me.tabOrganicAcids.Padding = New System.Windows.Forms.Padding(3)
            Me.tabOrganicAcids.Size = New System.Drawing.Size(876, 510)
            Me.tabOrganicAcids.TabIndex = 13
            Me.tabOrganicAcids.Text = "Organic Acids"
            Me.tabOrganicAcids.UseVisualStyleBackColor = True
            '
            'tabLabelling
            '
            Me.tabLabelling.Controls.Add(Me.SplitContainer9)
            Me.tabLabelling.Location = New System.Drawing.Point(4, 22)
            Me.tabLabelling.Name = "tabLabelling"
            Me.tabLabelling.Padding = New System.Windows.Forms.Padding(3)
            Me.tabLabelling.Size = New System.Drawing.Size(876, 510)
            Me.tabLabelling.TabIndex = 14
            Me.tabLabelling.Text = "Labelling"
            Me.tabLabelling.UseVisualStyleBackColor = True
            '
            'tabNotes
            '
            Me.tabNotes.Controls.Add(Me.dgvNotes)
            Me.tabNotes.Location = New System.Drawing.Point(4, 22)
            Me.tabNotes.Name = Placeholder.DecodeText("K^]qPKZL")
            Me.tabNotes.Padding = New System.Windows.Forms.Padding(3)
            Me.tabNotes.Size = New System.Drawing.Size(876, 510)
            Me.tabNotes.TabIndex = 15
            Me.tabNotes.Text = "Notes"
            Me.tabNotes.UseVisualStyleBackColor = True
            '
            'tabInformation
            '
            Me.tabInformation.Controls.Add(Me.Panel2)
            Me.tabInformation.Location = New System.Drawing.Point(4, 22)
            Me.tabInformation.Name = Placeholder.DecodeText("K^]vQYPMR^KVPQ")
            Me.tabInformation.Padding = New System.Windows.Forms.Padding(3)
            Me.tabInformation.Size = New System.Drawing.Size(876, 510)
            Me.tabInformation.TabIndex = 16
            Me.tabInformation.Text = "Information"
            Me.tabInformation.UseVisualStyleBackColor = True
            '
            'dgvFactors
            '
            Me.dgvFactors.AllowUserToAddRows = False
            Me.dgvFactors.AllowUserToDeleteRows = False
            Me.dgvFactors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FactorsDescription, Me.FactorsValue, Me.FactorsFieldName})
            Me.dgvFactors.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvFactors.Name = "dgvFactors"
            Me.dgvFactors.RowHeadersVisible = False
            '
            'FactorsDescription
            '
            Me.FactorsDescription.HeaderText = "Description"
            Me.FactorsDescription.Name = "FactorsDescription"
            Me.FactorsDescription.Width = 250
            '
            'FactorsValue
            '
            Me.FactorsValue.HeaderText = "Value"
            Me.FactorsValue.Name = "FactorsValue"
            Me.FactorsValue.Width = 150
            '
            'FactorsFieldName
            '
            Me.FactorsFieldName.HeaderText = "Field Name"
            Me.FactorsFieldName.Name = Placeholder.DecodeText("y^\KPMLyVZS[q^RZ")
            Me.FactorsFieldName.Visible = False
            '
            'dgvNotes
            '
            Me.dgvNotes.AllowUserToAddRows = False
            Me.dgvNotes.AllowUserToDeleteRows = False
            Me.dgvNotes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupName, Me.FoodCode, Me.FoodName, Me.FootNoteDescription, Me.FootNoteREf, Me.FootNoteGroup, Me.FootNoteConst, Me.NutrientFootnote})
            Me.dgvNotes.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvNotes.Name = "dgvNotes"
            Me.dgvNotes.RowHeadersVisible = False
            '
            'GroupName
            '
            Me.GroupName.HeaderText = "Group"
            Me.GroupName.Name = "GroupName"
            '
            'FoodCode
            '
            Me.FoodCode.HeaderText = "Food Code"
            Me.FoodCode.Name = "FoodCode"
            '
            'FoodName
            '
            Me.FoodName.HeaderText = "Food Name"
            Me.FoodName.Name = "FoodName"
            '
            'FootNoteDescription
            '
            Me.FootNoteDescription.HeaderText = "Description"
            Me.FootNoteDescription.Name = "FootNoteDescription"
            '
            'FootNoteREf
            '
            Me.FootNoteREf.HeaderText = "Reference"
            Me.FootNoteREf.Name = "FootNoteREf"
            '
            'FootNoteGroup
            '
            Me.FootNoteGroup.HeaderText = "Footnote Group"
            Me.FootNoteGroup.Name = "FootNoteGroup"
            '
            'FootNoteConst
            '
            Me.FootNoteConst.HeaderText = "Constant"
            Me.FootNoteConst.Name = "FootNoteConst"
            '
            'NutrientFootnote
            '
            Me.NutrientFootnote.HeaderText = "Nutrient Footnote"
            Me.NutrientFootnote.Name = "NutrientFootnote"
            '
            'Panel2
            '
            Me.Panel2.Controls.Add(Me.dgvInformation)
            Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.Panel2.Location = New System.Drawing.Point(3, 3)
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Size = New System.Drawing.Size(870, 504)
            Me.Panel2.TabIndex = 0
            '
            'dgvInformation
            '
            Me.dgvInformation.AllowUserToAddRows = False
            Me.dgvInformation.AllowUserToDeleteRows = False
            Me.dgvInformation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description, Me.Value})
            Me.dgvInformation.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvInformation.Name = "dgvInformation"
            Me.dgvInformation.RowHeadersVisible = False
            '
            'Description
            '
            Me.Description.HeaderText = "Description"
            Me.Description.Name = "Description"
            Me.Description.Width = 250
            '
            'Value
            '
            Me.Value.HeaderText = "Value"
            Me.Value.Name = "Value"
            Me.Value.Width = 500
            '
            'SplitContainer2
            '
            Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer2.Name = "SplitContainer2"
            '
            'SplitContainer2.Panel1
            '
            Me.SplitContainer2.Panel1.Controls.Add(Me.dgvProximates)
            '
            'SplitContainer2.Panel2
            '
            Me.SplitContainer2.Panel2.Controls.Add(Me.chartProximates)
            Me.SplitContainer2.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer2.SplitterDistance = 520
            Me.SplitContainer2.TabIndex = 0
            '
            'dgvProximates
            '
            Me.dgvProximates.AllowUserToAddRows = False
            Me.dgvProximates.AllowUserToDeleteRows = False
            Me.dgvProximates.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProximateName, Me.ProximatePer100g, Me.ProximateThisRecipe, Me.ProximatePerPortion, Me.ProximatesFieldName, Me.ProximatesTableName, Me.ProximatesOriginalValue})
            Me.dgvProximates.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvProximates.Name = "dgvProximates"
            Me.dgvProximates.RowHeadersVisible = False
            Me.dgvProximates.Tag = "Proximates"
            '
            'ProximateName
            '
            Me.ProximateName.HeaderText = "Name"
            Me.ProximateName.Name = "ProximateName"
            '
            'ProximatePer100g
            '
            Me.ProximatePer100g.HeaderText = "Per 100g"
            Me.ProximatePer100g.Name = "ProximatePer100g"
            '
            'ProximateThisRecipe
            '
            Me.ProximateThisRecipe.HeaderText = "Per Recipe"
            Me.ProximateThisRecipe.Name = "ProximateThisRecipe"
            '
            'ProximatePerPortion
            '
            Me.ProximatePerPortion.HeaderText = "Per Portion"
            Me.ProximatePerPortion.Name = "ProximatePerPortion"
            '
            'ProximatesFieldName
            '
            Me.ProximatesFieldName.HeaderText = "Field Name"
            Me.ProximatesFieldName.Name = "ProximatesFieldName"
            Me.ProximatesFieldName.Visible = False
            '
            'ProximatesTableName
            '
            Me.ProximatesTableName.HeaderText = "Table Name"
            Me.ProximatesTableName.Name = "ProximatesTableName"
            Me.ProximatesTableName.Visible = False
            '
            'ProximatesOriginalValue
            '
            Me.ProximatesOriginalValue.HeaderText = "Original Value"
            Me.ProximatesOriginalValue.Name = "ProximatesOriginalValue"
            Me.ProximatesOriginalValue.Visible = False
            '
            'chartProximates
            '
            ChartArea1.Name = "ChartArea1"
            Me.chartProximates.ChartAreas.Add(ChartArea1)
            Me.chartProximates.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartProximates.Name = "chartProximates"
            Series1.ChartArea = "ChartArea1"
            Series1.Name = "Per 100g"
            Me.chartProximates.Series.Add(Series1)
            '
            'SplitContainer4
            '
            Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer4.Name = "SplitContainer4"
            '
            'SplitContainer4.Panel1
            '
            Me.SplitContainer4.Panel1.Controls.Add(Me.dgvInorganics)
            '
            'SplitContainer4.Panel2
            '
            Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer15)
            Me.SplitContainer4.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer4.SplitterDistance = 520
            Me.SplitContainer4.TabIndex = 0
            '
            'SplitContainer15
            '
            Me.SplitContainer15.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer15.Location = New System.Drawing.Point(0, 0)
            Me.SplitContainer15.Name = "SplitContainer15"
            Me.SplitContainer15.Orientation = System.Windows.Forms.Orientation.Horizontal
            '
            'SplitContainer15.Panel1
            '
            Me.SplitContainer15.Panel1.Controls.Add(Me.chartInorganics)
            '
            'SplitContainer15.Panel2
            '
            Me.SplitContainer15.Panel2.Controls.Add(Me.chartInorganics2)
            Me.SplitContainer15.Size = New System.Drawing.Size(346, 504)
            Me.SplitContainer15.SplitterDistance = 250
            Me.SplitContainer15.TabIndex = 0
            '
            'dgvInorganics
            '
            Me.dgvInorganics.AllowUserToAddRows = False
            Me.dgvInorganics.AllowUserToDeleteRows = False
            Me.dgvInorganics.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InorganicName, Me.InorganicPer100g, Me.InorganicPerRecipe, Me.InorganicPerPortion, Me.InorganicsFieldName, Me.InorganicsTableName, Me.InorganicsOriginalValue})
            Me.dgvInorganics.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvInorganics.Name = "dgvInorganics"
            Me.dgvInorganics.RowHeadersVisible = False
            Me.dgvInorganics.Tag = "Inorganics"
            '
            'InorganicName
            '
            Me.InorganicName.HeaderText = "Name"
            Me.InorganicName.Name = "InorganicName"
            '
            'InorganicPer100g
            '
            Me.InorganicPer100g.HeaderText = "Per 100g"
            Me.InorganicPer100g.Name = "InorganicPer100g"
            '
            'InorganicPerRecipe
            '
            Me.InorganicPerRecipe.HeaderText = "Per Recipe"
            Me.InorganicPerRecipe.Name = "InorganicPerRecipe"
            '
            'InorganicPerPortion
            '
            Me.InorganicPerPortion.HeaderText = "Per Portion"
            Me.InorganicPerPortion.Name = "InorganicPerPortion"
            '
            'InorganicsFieldName
            '
            Me.InorganicsFieldName.HeaderText = "Field Name"
            Me.InorganicsFieldName.Name = "InorganicsFieldName"
            Me.InorganicsFieldName.Visible = False
            '
            'InorganicsTableName
            '
            Me.InorganicsTableName.HeaderText = "Table Name"
            Me.InorganicsTableName.Name = "InorganicsTableName"
            Me.InorganicsTableName.Visible = False
            '
            'InorganicsOriginalValue
            '
            Me.InorganicsOriginalValue.HeaderText = "Original Value"
            Me.InorganicsOriginalValue.Name = "InorganicsOriginalValue"
            Me.InorganicsOriginalValue.Visible = False
            '
            'chartInorganics
            '
            ChartArea2.Name = "ChartArea1"
            Me.chartInorganics.ChartAreas.Add(ChartArea2)
            Me.chartInorganics.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartInorganics.Name = "chartInorganics"
            Series2.ChartArea = "ChartArea1"
            Series2.Name = "Per 100g"
            Me.chartInorganics.Series.Add(Series2)
            '
            'chartInorganics2
            '
            ChartArea3.Name = "ChartArea1"
            Me.chartInorganics2.ChartAreas.Add(ChartArea3)
            Me.chartInorganics2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartInorganics2.Name = "chartInorganics2"
            Series3.ChartArea = "ChartArea1"
            Series3.Name = "Per Portion"
            Me.chartInorganics2.Series.Add(Series3)
            '
            'SplitContainer1
            '
            Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer1.Name = "SplitContainer1"
            '
            'SplitContainer1.Panel1
            '
            Me.SplitContainer1.Panel1.Controls.Add(Me.dgvVitamins)
            '
            'SplitContainer1.Panel2
            '
            Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer16)
            Me.SplitContainer1.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer1.SplitterDistance = 520
            Me.SplitContainer1.TabIndex = 0
            '
            'SplitContainer16
            '
            Me.SplitContainer16.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer16.Location = New System.Drawing.Point(0, 0)
            Me.SplitContainer16.Name = "SplitContainer16"
            Me.SplitContainer16.Orientation = System.Windows.Forms.Orientation.Horizontal
            '
            'SplitContainer16.Panel1
            '
            Me.SplitContainer16.Panel1.Controls.Add(Me.chartVitamins)
            '
            'SplitContainer16.Panel2
            '
            Me.SplitContainer16.Panel2.Controls.Add(Me.chartVitamins2)
            Me.SplitContainer16.Size = New System.Drawing.Size(346, 504)
            Me.SplitContainer16.SplitterDistance = 250
            Me.SplitContainer16.TabIndex = 0
            '
            'dgvVitamins
            '
            Me.dgvVitamins.AllowUserToAddRows = False
            Me.dgvVitamins.AllowUserToDeleteRows = False
            Me.dgvVitamins.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VitaminName, Me.VitaminPer100g, Me.VitaminPerRecipe, Me.VitaminPerPortion, Me.VitaminsFieldName, Me.VitaminsTableName, Me.VitaminsOriginalValue})
            Me.dgvVitamins.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvVitamins.Name = "dgvVitamins"
            Me.dgvVitamins.RowHeadersVisible = False
            Me.dgvVitamins.Tag = "Vitamins"
            '
            'VitaminName
            '
            Me.VitaminName.HeaderText = "Name"
            Me.VitaminName.Name = "VitaminName"
            '
            'VitaminPer100g
            '
            Me.VitaminPer100g.HeaderText = "Per 100g"
            Me.VitaminPer100g.Name = "VitaminPer100g"
            '
            'VitaminPerRecipe
            '
            Me.VitaminPerRecipe.HeaderText = "Per Recipe"
            Me.VitaminPerRecipe.Name = "VitaminPerRecipe"
            '
            'VitaminPerPortion
            '
            Me.VitaminPerPortion.HeaderText = "Per Portion"
            Me.VitaminPerPortion.Name = "VitaminPerPortion"
            '
            'VitaminsFieldName
            '
            Me.VitaminsFieldName.HeaderText = "Field Name"
            Me.VitaminsFieldName.Name = "VitaminsFieldName"
            Me.VitaminsFieldName.Visible = False
            '
            'VitaminsTableName
            '
            Me.VitaminsTableName.HeaderText = "Table Name"
            Me.VitaminsTableName.Name = "VitaminsTableName"
            Me.VitaminsTableName.Visible = False
            '
            'VitaminsOriginalValue
            '
            Me.VitaminsOriginalValue.HeaderText = "Original Value"
            Me.VitaminsOriginalValue.Name = "VitaminsOriginalValue"
            Me.VitaminsOriginalValue.Visible = False
            '
            'chartVitamins
            '
            ChartArea4.Name = "ChartArea1"
            Me.chartVitamins.ChartAreas.Add(ChartArea4)
            Me.chartVitamins.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartVitamins.Name = "chartVitamins"
            Series4.ChartArea = "ChartArea1"
            Series4.Name = "Per 100g"
            Me.chartVitamins.Series.Add(Series4)
            '
            'chartVitamins2
            '
            ChartArea5.Name = "ChartArea1"
            Me.chartVitamins2.ChartAreas.Add(ChartArea5)
            Me.chartVitamins2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartVitamins2.Name = "chartVitamins2"
            Series5.ChartArea = "ChartArea1"
            Series5.Name = "Per Portion"
            Me.chartVitamins2.Series.Add(Series5)
            '
            'SplitContainer3
            '
            Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer3.Name = "SplitContainer3"
            '
            'SplitContainer3.Panel1
            '
            Me.SplitContainer3.Panel1.Controls.Add(Me.dgvVitaminFractions)
            '
            'SplitContainer3.Panel2
            '
            Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer17)
            Me.SplitContainer3.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer3.SplitterDistance = 520
            Me.SplitContainer3.TabIndex = 0
            '
            'SplitContainer17
            '
            Me.SplitContainer17.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer17.Location = New System.Drawing.Point(0, 0)
            Me.SplitContainer17.Name = "SplitContainer17"
            Me.SplitContainer17.Orientation = System.Windows.Forms.Orientation.Horizontal
            '
            'SplitContainer17.Panel1
            '
            Me.SplitContainer17.Panel1.Controls.Add(Me.chartVitaminFractions)
            '
            'SplitContainer17.Panel2
            '
            Me.SplitContainer17.Panel2.Controls.Add(Me.chartVitaminFractions2)
            Me.SplitContainer17.Size = New System.Drawing.Size(346, 504)
            Me.SplitContainer17.SplitterDistance = 250
            Me.SplitContainer17.TabIndex = 0
            '
            'dgvVitaminFractions
            '
            Me.dgvVitaminFractions.AllowUserToAddRows = False
            Me.dgvVitaminFractions.AllowUserToDeleteRows = False
            Me.dgvVitaminFractions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VitaminFractionsName, Me.VitaminFractionsPer100g, Me.VitaminFractionsPerRecipe, Me.VitaminFractionsPerPortion, Me.VitaminFractionsFieldName, Me.VitaminFractionsTableName, Me.VitaminFractionsOriginalValue})
            Me.dgvVitaminFractions.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvVitaminFractions.Name = "dgvVitaminFractions"
            Me.dgvVitaminFractions.RowHeadersVisible = False
            Me.dgvVitaminFractions.Tag = "Vitamin_Fractions"
            '
            'VitaminFractionsName
            '
            Me.VitaminFractionsName.HeaderText = "Name"
            Me.VitaminFractionsName.Name = "VitaminFractionsName"
            '
            'VitaminFractionsPer100g
            '
            Me.VitaminFractionsPer100g.HeaderText = "Per 100g"
            Me.VitaminFractionsPer100g.Name = "VitaminFractionsPer100g"
            '
            'VitaminFractionsPerRecipe
            '
            Me.VitaminFractionsPerRecipe.HeaderText = "Per Recipe"
            Me.VitaminFractionsPerRecipe.Name = "VitaminFractionsPerRecipe"
            '
            'VitaminFractionsPerPortion
            '
            Me.VitaminFractionsPerPortion.HeaderText = "Per Portion"
            Me.VitaminFractionsPerPortion.Name = "VitaminFractionsPerPortion"
            '
            'VitaminFractionsFieldName
            '
            Me.VitaminFractionsFieldName.HeaderText = "Field Name"
            Me.VitaminFractionsFieldName.Name = "VitaminFractionsFieldName"
            Me.VitaminFractionsFieldName.Visible = False
            '
            'VitaminFractionsTableName
            '
            Me.VitaminFractionsTableName.HeaderText = "Table Name"
            Me.VitaminFractionsTableName.Name = "VitaminFractionsTableName"
            Me.VitaminFractionsTableName.Visible = False
            '
            'VitaminFractionsOriginalValue
            '
            Me.VitaminFractionsOriginalValue.HeaderText = "Original Value"
            Me.VitaminFractionsOriginalValue.Name = "VitaminFractionsOriginalValue"
            Me.VitaminFractionsOriginalValue.Visible = False
            '
            'chartVitaminFractions
            '
            ChartArea6.Name = "ChartArea1"
            Me.chartVitaminFractions.ChartAreas.Add(ChartArea6)
            Me.chartVitaminFractions.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartVitaminFractions.Name = "chartVitaminFractions"
            Series6.ChartArea = "ChartArea1"
            Series6.Name = "Per 100g"
            Me.chartVitaminFractions.Series.Add(Series6)
            '
            'chartVitaminFractions2
            '
            ChartArea7.Name = "ChartArea1"
            Me.chartVitaminFractions2.ChartAreas.Add(ChartArea7)
            Me.chartVitaminFractions2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartVitaminFractions2.Name = "chartVitaminFractions2"
            Series7.ChartArea = "ChartArea1"
            Series7.Name = "Per Portion"
            Me.chartVitaminFractions2.Series.Add(Series7)
            '
            'SplitContainer5
            '
            Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer5.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer5.Name = "SplitContainer5"
            '
            'SplitContainer5.Panel1
            '
            Me.SplitContainer5.Panel1.Controls.Add(Me.dgvSFAper100gFA)
            '
            'SplitContainer5.Panel2
            '
            Me.SplitContainer5.Panel2.Controls.Add(Me.chartSFAper100gFA)
            Me.SplitContainer5.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer5.SplitterDistance = 520
            Me.SplitContainer5.TabIndex = 0
            '
            'dgvSFAper100gFA
            '
            Me.dgvSFAper100gFA.AllowUserToAddRows = False
            Me.dgvSFAper100gFA.AllowUserToDeleteRows = False
            Me.dgvSFAper100gFA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SFAFAName, Me.SFAFAPer100g, Me.SFAFAPerRecipe, Me.SFAFAPerPortion, Me.SFAFAFieldName, Me.SFAFATableName, Me.SFAFAOriginalValue})
            Me.dgvSFAper100gFA.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvSFAper100gFA.Name = "dgvSFAper100gFA"
            Me.dgvSFAper100gFA.ReadOnly = True
            Me.dgvSFAper100gFA.RowHeadersVisible = False
            Me.dgvSFAper100gFA.Tag = "SFA_per_100gFA"
            '
            'SFAFAName
            '
            Me.SFAFAName.HeaderText = "Name"
            Me.SFAFAName.Name = "SFAFAName"
            '
            'SFAFAPer100g
            '
            Me.SFAFAPer100g.HeaderText = "Per 100g"
            Me.SFAFAPer100g.Name = "SFAFAPer100g"
            '
            'SFAFAPerRecipe
            '
            Me.SFAFAPerRecipe.HeaderText = "Per Recipe"
            Me.SFAFAPerRecipe.Name = "SFAFAPerRecipe"
            '
            'SFAFAPerPortion
            '
            Me.SFAFAPerPortion.HeaderText = "Per Portion"
            Me.SFAFAPerPortion.Name = "SFAFAPerPortion"
            '
            'SFAFAFieldName
            '
            Me.SFAFAFieldName.HeaderText = "Field Name"
            Me.SFAFAFieldName.Name = "SFAFAFieldName"
            Me.SFAFAFieldName.Visible = False
            '
            'SFAFATableName
            '
            Me.SFAFATableName.HeaderText = "Table Name"
            Me.SFAFATableName.Name = "SFAFATableName"
            Me.SFAFATableName.Visible = False
            '
            'SFAFAOriginalValue
            '
            Me.SFAFAOriginalValue.HeaderText = "Original Value"
            Me.SFAFAOriginalValue.Name = "SFAFAOriginalValue"
            Me.SFAFAOriginalValue.Visible = False
            '
            'chartSFAper100gFA
            '
            ChartArea8.Name = "ChartArea1"
            Me.chartSFAper100gFA.ChartAreas.Add(ChartArea8)
            Me.chartSFAper100gFA.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartSFAper100gFA.Name = "chartSFAper100gFA"
            Series8.ChartArea = "ChartArea1"
            Series8.Name = "Per 100g"
            Me.chartSFAper100gFA.Series.Add(Series8)
            '
            'SplitContainer6
            '
            Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer6.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer6.Name = "SplitContainer6"
            '
            'SplitContainer6.Panel1
            '
            Me.SplitContainer6.Panel1.Controls.Add(Me.dgvSFAper100gFood)
            '
            'SplitContainer6.Panel2
            '
            Me.SplitContainer6.Panel2.Controls.Add(Me.chartSFAper100gFood)
            Me.SplitContainer6.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer6.SplitterDistance = 520
            Me.SplitContainer6.TabIndex = 0
            '
            'dgvSFAper100gFood
            '
            Me.dgvSFAper100gFood.AllowUserToAddRows = False
            Me.dgvSFAper100gFood.AllowUserToDeleteRows = False
            Me.dgvSFAper100gFood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SFAFoodName, Me.SFAFoodPer100g, Me.SFAFoodPerRecipe, Me.SFAFoodPerPortion, Me.SFAFoodFieldName, Me.SFAFoodTableName, Me.SFAFoodOriginalValue})
            Me.dgvSFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvSFAper100gFood.Name = "dgvSFAper100gFood"
            Me.dgvSFAper100gFood.RowHeadersVisible = False
            Me.dgvSFAper100gFood.Tag = "SFA_per_100gFood"
            '
            'SFAFoodName
            '
            Me.SFAFoodName.HeaderText = "Name"
            Me.SFAFoodName.Name = "SFAFoodName"
            '
            'SFAFoodPer100g
            '
            Me.SFAFoodPer100g.HeaderText = "Per 100g"
            Me.SFAFoodPer100g.Name = "SFAFoodPer100g"
            '
            'SFAFoodPerRecipe
            '
            Me.SFAFoodPerRecipe.HeaderText = "Per Recipe"
            Me.SFAFoodPerRecipe.Name = "SFAFoodPerRecipe"
            '
            'SFAFoodPerPortion
            '
            Me.SFAFoodPerPortion.HeaderText = "Per Portion"
            Me.SFAFoodPerPortion.Name = "SFAFoodPerPortion"
            '
            'SFAFoodFieldName
            '
            Me.SFAFoodFieldName.HeaderText = "Field Name"
            Me.SFAFoodFieldName.Name = "SFAFoodFieldName"
            Me.SFAFoodFieldName.Visible = False
            '
            'SFAFoodTableName
            '
            Me.SFAFoodTableName.HeaderText = "Table Name"
            Me.SFAFoodTableName.Name = "SFAFoodTableName"
            Me.SFAFoodTableName.Visible = False
            '
            'SFAFoodOriginalValue
            '
            Me.SFAFoodOriginalValue.HeaderText = "Original Value"
            Me.SFAFoodOriginalValue.Name = "SFAFoodOriginalValue"
            Me.SFAFoodOriginalValue.Visible = False
            '
            'chartSFAper100gFood
            '
            ChartArea9.Name = "ChartArea1"
            Me.chartSFAper100gFood.ChartAreas.Add(ChartArea9)
            Me.chartSFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartSFAper100gFood.Name = "chartSFAper100gFood"
            Series9.ChartArea = "ChartArea1"
            Series9.Name = "Per 100g"
            Me.chartSFAper100gFood.Series.Add(Series9)
            '
            'SplitContainer7
            '
            Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer7.Name = "SplitContainer7"
            '
            'SplitContainer7.Panel1
            '
            Me.SplitContainer7.Panel1.Controls.Add(Me.dgvMUFAper100gFA)
            '
            'SplitContainer7.Panel2
            '
            Me.SplitContainer7.Panel2.Controls.Add(Me.chartMUFAper100gFA)
            Me.SplitContainer7.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer7.SplitterDistance = 520
            Me.SplitContainer7.TabIndex = 0
            '
            'dgvMUFAper100gFA
            '
            Me.dgvMUFAper100gFA.AllowUserToAddRows = False
            Me.dgvMUFAper100gFA.AllowUserToDeleteRows = False
            Me.dgvMUFAper100gFA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MUFAFAName, Me.MUFAFAPer100g, Me.MUFAFAPerRecipe, Me.MUFAFAPerPortion, Me.MUFAFAFieldName, Me.MUFAFATableName, Me.MUFAFAOriginalValue})
            Me.dgvMUFAper100gFA.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvMUFAper100gFA.Name = "dgvMUFAper100gFA"
            Me.dgvMUFAper100gFA.ReadOnly = True
            Me.dgvMUFAper100gFA.RowHeadersVisible = False
            Me.dgvMUFAper100gFA.Tag = "MUFA_per_100FA"
            '
            'MUFAFAName
            '
            Me.MUFAFAName.HeaderText = "Name"
            Me.MUFAFAName.Name = "MUFAFAName"
            '
            'MUFAFAPer100g
            '
            Me.MUFAFAPer100g.HeaderText = "Per 100g"
            Me.MUFAFAPer100g.Name = "MUFAFAPer100g"
            '
            'MUFAFAPerRecipe
            '
            Me.MUFAFAPerRecipe.HeaderText = "Per Recipe"
            Me.MUFAFAPerRecipe.Name = "MUFAFAPerRecipe"
            '
            'MUFAFAPerPortion
            '
            Me.MUFAFAPerPortion.HeaderText = "Per Portion"
            Me.MUFAFAPerPortion.Name = "MUFAFAPerPortion"
            '
            'MUFAFAFieldName
            '
            Me.MUFAFAFieldName.HeaderText = "Field Name"
            Me.MUFAFAFieldName.Name = "MUFAFAFieldName"
            Me.MUFAFAFieldName.Visible = False
            '
            'MUFAFATableName
            '
            Me.MUFAFATableName.HeaderText = "Table Name"
            Me.MUFAFATableName.Name = "MUFAFATableName"
            Me.MUFAFATableName.Visible = False
            '
            'MUFAFAOriginalValue
            '
            Me.MUFAFAOriginalValue.HeaderText = "Original Value"
            Me.MUFAFAOriginalValue.Name = "MUFAFAOriginalValue"
            Me.MUFAFAOriginalValue.Visible = False
            '
            'chartMUFAper100gFA
            '
            ChartArea10.Name = "ChartArea1"
            Me.chartMUFAper100gFA.ChartAreas.Add(ChartArea10)
            Me.chartMUFAper100gFA.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartMUFAper100gFA.Name = "chartMUFAper100gFA"
            Series10.ChartArea = "ChartArea1"
            Series10.Name = "Per 100g"
            Me.chartMUFAper100gFA.Series.Add(Series10)
            '
            'SplitContainer8
            '
            Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer8.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer8.Name = "SplitContainer8"
            '
            'SplitContainer8.Panel1
            '
            Me.SplitContainer8.Panel1.Controls.Add(Me.dgvMUFAper100gFood)
            '
            'SplitContainer8.Panel2
            '
            Me.SplitContainer8.Panel2.Controls.Add(Me.chartMUFAper100gFood)
            Me.SplitContainer8.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer8.SplitterDistance = 520
            Me.SplitContainer8.TabIndex = 0
            '
            'dgvMUFAper100gFood
            '
            Me.dgvMUFAper100gFood.AllowUserToAddRows = False
            Me.dgvMUFAper100gFood.AllowUserToDeleteRows = False
            Me.dgvMUFAper100gFood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MUFAFoodName, Me.MUFAFoodPer100g, Me.MUFAFoodPerRecipe, Me.MUFAFoodPerPortion, Me.MUFAFoodFieldName, Me.MUFAFoodTableName, Me.MUFAFoodOriginalValue})
            Me.dgvMUFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvMUFAper100gFood.Name = "dgvMUFAper100gFood"
            Me.dgvMUFAper100gFood.RowHeadersVisible = False
            Me.dgvMUFAper100gFood.Tag = "MUFA_per_100gFood"
            '
            'MUFAFoodName
            '
            Me.MUFAFoodName.HeaderText = "Name"
            Me.MUFAFoodName.Name = "MUFAFoodName"
            '
            'MUFAFoodPer100g
            '
            Me.MUFAFoodPer100g.HeaderText = "Per 100g"
            Me.MUFAFoodPer100g.Name = "MUFAFoodPer100g"
            '
            'MUFAFoodPerRecipe
            '
            Me.MUFAFoodPerRecipe.HeaderText = "Per Recipe"
            Me.MUFAFoodPerRecipe.Name = "MUFAFoodPerRecipe"
            '
            'MUFAFoodPerPortion
            '
            Me.MUFAFoodPerPortion.HeaderText = "Per Portion"
            Me.MUFAFoodPerPortion.Name = "MUFAFoodPerPortion"
            '
            'MUFAFoodFieldName
            '
            Me.MUFAFoodFieldName.HeaderText = "Field Name"
            Me.MUFAFoodFieldName.Name = "MUFAFoodFieldName"
            Me.MUFAFoodFieldName.Visible = False
            '
            'MUFAFoodTableName
            '
            Me.MUFAFoodTableName.HeaderText = "Table Name"
            Me.MUFAFoodTableName.Name = "MUFAFoodTableName"
            Me.MUFAFoodTableName.Visible = False
            '
            'MUFAFoodOriginalValue
            '
            Me.MUFAFoodOriginalValue.HeaderText = "Original Value"
            Me.MUFAFoodOriginalValue.Name = "MUFAFoodOriginalValue"
            Me.MUFAFoodOriginalValue.Visible = False
            '
            'chartMUFAper100gFood
            '
            ChartArea11.Name = "ChartArea1"
            Me.chartMUFAper100gFood.ChartAreas.Add(ChartArea11)
            Me.chartMUFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartMUFAper100gFood.Name = "chartMUFAper100gFood"
            Series11.ChartArea = "ChartArea1"
            Series11.Name = "Per 100g"
            Me.chartMUFAper100gFood.Series.Add(Series11)
            '
            'SplitContainer10
            '
            Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer10.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer10.Name = "SplitContainer10"
            '
            'SplitContainer10.Panel1
            '
            Me.SplitContainer10.Panel1.Controls.Add(Me.dgvPUFAper100gFA)
            '
            'SplitContainer10.Panel2
            '
            Me.SplitContainer10.Panel2.Controls.Add(Me.chartPUFAper100gFA)
            Me.SplitContainer10.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer10.SplitterDistance = 520
            Me.SplitContainer10.TabIndex = 0
            '
            'dgvPUFAper100gFA
            '
            Me.dgvPUFAper100gFA.AllowUserToAddRows = False
            Me.dgvPUFAper100gFA.AllowUserToDeleteRows = False
            Me.dgvPUFAper100gFA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PUFAFAName, Me.PUFAFAPer100g, Me.PUFAFAPerRecipe, Me.PUFAFAPerPortion, Me.PUFAFAFieldName, Me.PUFAFATableName, Me.PUFAFAOriginalValue})
            Me.dgvPUFAper100gFA.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvPUFAper100gFA.Name = "dgvPUFAper100gFA"
            Me.dgvPUFAper100gFA.ReadOnly = True
            Me.dgvPUFAper100gFA.RowHeadersVisible = False
            Me.dgvPUFAper100gFA.Tag = "PUFA_per_100gFA"
            '
            'PUFAFAName
            '
            Me.PUFAFAName.HeaderText = "Name"
            Me.PUFAFAName.Name = "PUFAFAName"
            '
            'PUFAFAPer100g
            '
            Me.PUFAFAPer100g.HeaderText = "Per 100g"
            Me.PUFAFAPer100g.Name = "PUFAFAPer100g"
            '
            'PUFAFAPerRecipe
            '
            Me.PUFAFAPerRecipe.HeaderText = "Per Recipe"
            Me.PUFAFAPerRecipe.Name = "PUFAFAPerRecipe"
            '
            'PUFAFAPerPortion
            '
            Me.PUFAFAPerPortion.HeaderText = "Per Portion"
            Me.PUFAFAPerPortion.Name = "PUFAFAPerPortion"
            '
            'PUFAFAFieldName
            '
            Me.PUFAFAFieldName.HeaderText = "Field Name"
            Me.PUFAFAFieldName.Name = "PUFAFAFieldName"
            Me.PUFAFAFieldName.Visible = False
            '
            'PUFAFATableName
            '
            Me.PUFAFATableName.HeaderText = "Table Name"
            Me.PUFAFATableName.Name = "PUFAFATableName"
            Me.PUFAFATableName.Visible = False
            '
            'PUFAFAOriginalValue
            '
            Me.PUFAFAOriginalValue.HeaderText = "Original Value"
            Me.PUFAFAOriginalValue.Name = "PUFAFAOriginalValue"
            Me.PUFAFAOriginalValue.Visible = False
            '
            'chartPUFAper100gFA
            '
            ChartArea12.Name = "ChartArea1"
            Me.chartPUFAper100gFA.ChartAreas.Add(ChartArea12)
            Me.chartPUFAper100gFA.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartPUFAper100gFA.Name = "chartPUFAper100gFA"
            Series12.ChartArea = "ChartArea1"
            Series12.Name = "Per 100g"
            Me.chartPUFAper100gFA.Series.Add(Series12)
            '
            'SplitContainer11
            '
            Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer11.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer11.Name = "SplitContainer11"
            '
            'SplitContainer11.Panel1
            '
            Me.SplitContainer11.Panel1.Controls.Add(Me.dgvPUFAper100gFood)
            '
            'SplitContainer11.Panel2
            '
            Me.SplitContainer11.Panel2.Controls.Add(Me.chartPUFAper100gFood)
            Me.SplitContainer11.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer11.SplitterDistance = 520
            Me.SplitContainer11.TabIndex = 0
            '
            'dgvPUFAper100gFood
            '
            Me.dgvPUFAper100gFood.AllowUserToAddRows = False
            Me.dgvPUFAper100gFood.AllowUserToDeleteRows = False
            Me.dgvPUFAper100gFood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PUFAFoodName, Me.PUFAFoodPer100g, Me.PUFAFoodPerRecipe, Me.PUFAFoodPerPortion, Me.PUFAFoodFieldName, Me.PUFAFoodTableName, Me.PUFAFoodOriginalValue})
            Me.dgvPUFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvPUFAper100gFood.Name = "dgvPUFAper100gFood"
            Me.dgvPUFAper100gFood.RowHeadersVisible = False
            Me.dgvPUFAper100gFood.Tag = "PUFA_per_100gFood"
            '
            'PUFAFoodName
            '
            Me.PUFAFoodName.HeaderText = "Name"
            Me.PUFAFoodName.Name = "PUFAFoodName"
            '
            'PUFAFoodPer100g
            '
            Me.PUFAFoodPer100g.HeaderText = "Per 100g"
            Me.PUFAFoodPer100g.Name = "PUFAFoodPer100g"
            '
            'PUFAFoodPerRecipe
            '
            Me.PUFAFoodPerRecipe.HeaderText = "Per Recipe"
            Me.PUFAFoodPerRecipe.Name = "PUFAFoodPerRecipe"
            '
            'PUFAFoodPerPortion
            '
            Me.PUFAFoodPerPortion.HeaderText = "Per Portion"
            Me.PUFAFoodPerPortion.Name = "PUFAFoodPerPortion"
            '
            'PUFAFoodFieldName
            '
            Me.PUFAFoodFieldName.HeaderText = "Field Name"
            Me.PUFAFoodFieldName.Name = "PUFAFoodFieldName"
            Me.PUFAFoodFieldName.Visible = False
            '
            'PUFAFoodTableName
            '
            Me.PUFAFoodTableName.HeaderText = "Table Name"
            Me.PUFAFoodTableName.Name = "PUFAFoodTableName"
            Me.PUFAFoodTableName.Visible = False
            '
            'PUFAFoodOriginalValue
            '
            Me.PUFAFoodOriginalValue.HeaderText = "Original Value"
            Me.PUFAFoodOriginalValue.Name = "PUFAFoodOriginalValue"
            Me.PUFAFoodOriginalValue.Visible = False
            '
            'chartPUFAper100gFood
            '
            ChartArea13.Name = "ChartArea1"
            Me.chartPUFAper100gFood.ChartAreas.Add(ChartArea13)
            Me.chartPUFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartPUFAper100gFood.Name = "chartPUFAper100gFood"
            Series13.ChartArea = "ChartArea1"
            Series13.Name = "Per 100g"
            Me.chartPUFAper100gFood.Series.Add(Series13)
            '
            'SplitContainer12
            '
            Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer12.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer12.Name = "SplitContainer12"
            '
            'SplitContainer12.Panel1
            '
            Me.SplitContainer12.Panel1.Controls.Add(Me.dgvOFAper100gFood)
            '
            'SplitContainer12.Panel2
            '
            Me.SplitContainer12.Panel2.Controls.Add(Me.chartOFAper100gFood)
            Me.SplitContainer12.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer12.SplitterDistance = 520
            Me.SplitContainer12.TabIndex = 0
            '
            'dgvOFAper100gFood
            '
            Me.dgvOFAper100gFood.AllowUserToAddRows = False
            Me.dgvOFAper100gFood.AllowUserToDeleteRows = False
            Me.dgvOFAper100gFood.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OFAName, Me.OFAPer100g, Me.OFAPerRecipe, Me.OFAPerPortion, Me.OFAFieldName, Me.OFATableName, Me.OFAOriginalValue})
            Me.dgvOFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvOFAper100gFood.Name = "dgvOFAper100gFood"
            Me.dgvOFAper100gFood.RowHeadersVisible = False
            Me.dgvOFAper100gFood.Tag = "OFA_per_100gFood"
            '
            'OFAName
            '
            Me.OFAName.HeaderText = "Name"
            Me.OFAName.Name = "OFAName"
            '
            'OFAPer100g
            '
            Me.OFAPer100g.HeaderText = "Per 100g"
            Me.OFAPer100g.Name = "OFAPer100g"
            '
            'OFAPerRecipe
            '
            Me.OFAPerRecipe.HeaderText = "Per Recipe"
            Me.OFAPerRecipe.Name = "OFAPerRecipe"
            '
            'OFAPerPortion
            '
            Me.OFAPerPortion.HeaderText = "Per Portion"
            Me.OFAPerPortion.Name = "OFAPerPortion"
            '
            'OFAFieldName
            '
            Me.OFAFieldName.HeaderText = "Field Name"
            Me.OFAFieldName.Name = "OFAFieldName"
            Me.OFAFieldName.Visible = False
            '
            'OFATableName
            '
            Me.OFATableName.HeaderText = "Table Name"
            Me.OFATableName.Name = "OFATableName"
            Me.OFATableName.Visible = False
            '
            'OFAOriginalValue
            '
            Me.OFAOriginalValue.HeaderText = "Original Value"
            Me.OFAOriginalValue.Name = "OFAOriginalValue"
            Me.OFAOriginalValue.Visible = False
            '
            'chartOFAper100gFood
            '
            ChartArea14.Name = "ChartArea1"
            Me.chartOFAper100gFood.ChartAreas.Add(ChartArea14)
            Me.chartOFAper100gFood.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartOFAper100gFood.Name = "chartOFAper100gFood"
            Series14.ChartArea = "ChartArea1"
            Series14.Name = "Per 100g"
            Me.chartOFAper100gFood.Series.Add(Series14)
            '
            'SplitContainer13
            '
            Me.SplitContainer13.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer13.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer13.Name = "SplitContainer13"
            '
            'SplitContainer13.Panel1
            '
            Me.SplitContainer13.Panel1.Controls.Add(Me.dgvPhytosterols)
            '
            'SplitContainer13.Panel2
            '
            Me.SplitContainer13.Panel2.Controls.Add(Me.chartPhytosterols)
            Me.SplitContainer13.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer13.SplitterDistance = 520
            Me.SplitContainer13.TabIndex = 0
            '
            'dgvPhytosterols
            '
            Me.dgvPhytosterols.AllowUserToAddRows = False
            Me.dgvPhytosterols.AllowUserToDeleteRows = False
            Me.dgvPhytosterols.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PhytosterolName, Me.PhytosterolPer100g, Me.PhytosterolPerRecipe, Me.PhytosterolPerPortion, Me.PhytosterolsFieldName, Me.PhytosterolsTableName, Me.PhytosterolsOriginalValue})
            Me.dgvPhytosterols.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvPhytosterols.Name = "dgvPhytosterols"
            Me.dgvPhytosterols.RowHeadersVisible = False
            Me.dgvPhytosterols.Tag = "Phytosterols"
            '
            'PhytosterolName
            '
            Me.PhytosterolName.HeaderText = "Name"
            Me.PhytosterolName.Name = "PhytosterolName"
            '
            'PhytosterolPer100g
            '
            Me.PhytosterolPer100g.HeaderText = "Per 100g"
            Me.PhytosterolPer100g.Name = "PhytosterolPer100g"
            '
            'PhytosterolPerRecipe
            '
            Me.PhytosterolPerRecipe.HeaderText = "Per Recipe"
            Me.PhytosterolPerRecipe.Name = "PhytosterolPerRecipe"
            '
            'PhytosterolPerPortion
            '
            Me.PhytosterolPerPortion.HeaderText = "Per Portion"
            Me.PhytosterolPerPortion.Name = "PhytosterolPerPortion"
            '
            'PhytosterolsFieldName
            '
            Me.PhytosterolsFieldName.HeaderText = "Field Name"
            Me.PhytosterolsFieldName.Name = "PhytosterolsFieldName"
            Me.PhytosterolsFieldName.Visible = False
            '
            'PhytosterolsTableName
            '
            Me.PhytosterolsTableName.HeaderText = "Table Name"
            Me.PhytosterolsTableName.Name = "PhytosterolsTableName"
            Me.PhytosterolsTableName.Visible = False
            '
            'PhytosterolsOriginalValue
            '
            Me.PhytosterolsOriginalValue.HeaderText = "Original Value"
            Me.PhytosterolsOriginalValue.Name = "PhytosterolsOriginalValue"
            Me.PhytosterolsOriginalValue.Visible = False
            '
            'chartPhytosterols
            '
            ChartArea15.Name = "ChartArea1"
            Me.chartPhytosterols.ChartAreas.Add(ChartArea15)
            Me.chartPhytosterols.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartPhytosterols.Name = "chartPhytosterols"
            Series15.ChartArea = "ChartArea1"
            Series15.Name = "Per 100g"
            Me.chartPhytosterols.Series.Add(Series15)
            '
            'SplitContainer14
            '
            Me.SplitContainer14.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer14.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer14.Name = "SplitContainer14"
            '
            'SplitContainer14.Panel1
            '
            Me.SplitContainer14.Panel1.Controls.Add(Me.dgvOrganicAcids)
            '
            'SplitContainer14.Panel2
            '
            Me.SplitContainer14.Panel2.Controls.Add(Me.chartOrganicAcids)
            Me.SplitContainer14.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer14.SplitterDistance = 520
            Me.SplitContainer14.TabIndex = 0
            '
            'dgvOrganicAcids
            '
            Me.dgvOrganicAcids.AllowUserToAddRows = False
            Me.dgvOrganicAcids.AllowUserToDeleteRows = False
            Me.dgvOrganicAcids.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrganicAcidName, Me.OrganicAcidPer100g, Me.OrganicAcidPerRecipe, Me.OrganicAcidPerPortion, Me.OrganicAcidsFieldName, Me.OrganicAcidsTableName, Me.OrganicAcidsOriginalValue})
            Me.dgvOrganicAcids.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvOrganicAcids.Name = "dgvOrganicAcids"
            Me.dgvOrganicAcids.RowHeadersVisible = False
            Me.dgvOrganicAcids.Tag = "Organic_Acids"
            '
            'OrganicAcidName
            '
            Me.OrganicAcidName.HeaderText = "Name"
            Me.OrganicAcidName.Name = "OrganicAcidName"
            '
            'OrganicAcidPer100g
            '
            Me.OrganicAcidPer100g.HeaderText = "Per 100g"
            Me.OrganicAcidPer100g.Name = "OrganicAcidPer100g"
            '
            'OrganicAcidPerRecipe
            '
            Me.OrganicAcidPerRecipe.HeaderText = "Per Recipe"
            Me.OrganicAcidPerRecipe.Name = "OrganicAcidPerRecipe"
            '
            'OrganicAcidPerPortion
            '
            Me.OrganicAcidPerPortion.HeaderText = "Per Portion"
            Me.OrganicAcidPerPortion.Name = "OrganicAcidPerPortion"
            '
            'OrganicAcidsFieldName
            '
            Me.OrganicAcidsFieldName.HeaderText = "Field Name"
            Me.OrganicAcidsFieldName.Name = "OrganicAcidsFieldName"
            Me.OrganicAcidsFieldName.Visible = False
            '
            'OrganicAcidsTableName
            '
            Me.OrganicAcidsTableName.HeaderText = "Table Name"
            Me.OrganicAcidsTableName.Name = "OrganicAcidsTableName"
            Me.OrganicAcidsTableName.Visible = False
            '
            'OrganicAcidsOriginalValue
            '
            Me.OrganicAcidsOriginalValue.HeaderText = "Original Value"
            Me.OrganicAcidsOriginalValue.Name = "OrganicAcidsOriginalValue"
            Me.OrganicAcidsOriginalValue.Visible = False
            '
            'chartOrganicAcids
            '
            ChartArea16.Name = "ChartArea1"
            Me.chartOrganicAcids.ChartAreas.Add(ChartArea16)
            Me.chartOrganicAcids.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartOrganicAcids.Name = "chartOrganicAcids"
            Series16.ChartArea = "ChartArea1"
            Series16.Name = "Per 100g"
            Me.chartOrganicAcids.Series.Add(Series16)
            '
            'SplitContainer9
            '
            Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
            Me.SplitContainer9.Location = New System.Drawing.Point(3, 3)
            Me.SplitContainer9.Name = "SplitContainer9"
            '
            'SplitContainer9.Panel1
            '
            Me.SplitContainer9.Panel1.Controls.Add(Me.dgvLabelling)
            '
            'SplitContainer9.Panel2
            '
            Me.SplitContainer9.Panel2.Controls.Add(Me.chartLabelling)
            Me.SplitContainer9.Size = New System.Drawing.Size(870, 504)
            Me.SplitContainer9.SplitterDistance = 520
            Me.SplitContainer9.TabIndex = 0
            '
            'dgvLabelling
            '
            Me.dgvLabelling.AllowUserToAddRows = False
            Me.dgvLabelling.AllowUserToDeleteRows = False
            Me.dgvLabelling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LabelName, Me.LabelPer100g, Me.LabelPerRecipe, Me.LabelPerPortion, Me.LabellingFieldName, Me.LabellingTableName, Me.LabellingOriginalValue})
            Me.dgvLabelling.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvLabelling.Name = "dgvLabelling"
            Me.dgvLabelling.RowHeadersVisible = False
            Me.dgvLabelling.Tag = "Labelling"
            '
            'LabelName
            '
            Me.LabelName.HeaderText = "Name"
            Me.LabelName.Name = "LabelName"
            '
            'LabelPer100g
            '
            Me.LabelPer100g.HeaderText = "Per 100g"
            Me.LabelPer100g.Name = "LabelPer100g"
            '
            'LabelPerRecipe
            '
            Me.LabelPerRecipe.HeaderText = "Per Recipe"
            Me.LabelPerRecipe.Name = "LabelPerRecipe"
            '
            'LabelPerPortion
            '
            Me.LabelPerPortion.HeaderText = "Per Portion"
            Me.LabelPerPortion.Name = "LabelPerPortion"
            '
            'LabellingFieldName
            '
            Me.LabellingFieldName.HeaderText = "Field Name"
            Me.LabellingFieldName.Name = "LabellingFieldName"
            Me.LabellingFieldName.Visible = False
            '
            'LabellingTableName
            '
            Me.LabellingTableName.HeaderText = "Table Name"
            Me.LabellingTableName.Name = "LabellingTableName"
            Me.LabellingTableName.Visible = False
            '
            'LabellingOriginalValue
            '
            Me.LabellingOriginalValue.HeaderText = "Original Value"
            Me.LabellingOriginalValue.Name = "LabellingOriginalValue"
            Me.LabellingOriginalValue.Visible = False
            '
            'chartLabelling
            '
            ChartArea17.Name = "ChartArea1"
            Me.chartLabelling.ChartAreas.Add(ChartArea17)
            Me.chartLabelling.Dock = System.Windows.Forms.DockStyle.Fill
            Me.chartLabelling.Name = "chartLabelling"
            Series17.ChartArea = "ChartArea1"
            Series17.Name = "Per 100g"
            Me.chartLabelling.Series.Add(Series17)
            '
            'tsComposition
            '
            Me.tsComposition.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.ToolStripSeparator2, Me.tsbVerify, Me.tsbPrint, Me.ToolStripSeparator3, Me.tsbFirstTab, Me.tsbLastTab})
            Me.tsComposition.Location = New System.Drawing.Point(0, 0)
            Me.tsComposition.Name = "tsComposition"
            Me.tsComposition.Size = New System.Drawing.Size(884, 25)
            Me.tsComposition.TabIndex = 1
            Me.tsComposition.Visible = False
            '
            'tsbSave
            '
            Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
            Me.tsbSave.Name = "tsbSave"
            Me.tsbSave.Text = "Save"
            '
            'tsbVerify
            '
            Me.tsbVerify.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
            Me.tsbVerify.Name = "tsbVerify"
            Me.tsbVerify.Text = "Verify"
            '
            'tsbPrint
            '
            Me.tsbPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
            Me.tsbPrint.Name = "tsbPrint"
            Me.tsbPrint.Text = "Print"
            '
            'tsbFirstTab
            '
            Me.tsbFirstTab.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
            Me.tsbFirstTab.Name = "tsbFirstTab"
            Me.tsbFirstTab.Text = "First Tab"
            '
            'tsbLastTab
            '
            Me.tsbLastTab.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
            Me.tsbLastTab.Name = "tsbLastTab"
            Me.tsbLastTab.Text = "Last Tab"
            '
            'ToolStripSeparator2
            '
            Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
            '
            'ToolStripSeparator3
            '
            Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
            '
            'ToolStripSeparator1
            '
            Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
            '
            'mnuComposition
            '
            Me.mnuComposition.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.CompositionToolStripMenuItem})
            Me.mnuComposition.Location = New System.Drawing.Point(0, 0)
            Me.mnuComposition.Name = "mnuComposition"
            Me.mnuComposition.Size = New System.Drawing.Size(884, 24)
            Me.mnuComposition.TabIndex = 2
            Me.mnuComposition.Visible = False
            '
            'FileToolStripMenuItem
            '
            Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintExportToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.CloseToolStripMenuItem})
            Me.FileToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
            Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
            Me.FileToolStripMenuItem.Text = "&File"
            '
            'PrintExportToolStripMenuItem
            '
            Me.PrintExportToolStripMenuItem.Name = "PrintExportToolStripMenuItem"
            Me.PrintExportToolStripMenuItem.Text = "&Print/Export"
            '
            'SaveToolStripMenuItem
            '
            Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
            Me.SaveToolStripMenuItem.Text = "&Save"
            '
            'CloseToolStripMenuItem
            '
            Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
            Me.CloseToolStripMenuItem.Text = "&Close"
            '
            'CompositionToolStripMenuItem
            '
            Me.CompositionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerifyToolStripMenuItem, Me.FirstTabToolStripMenuItem, Me.LastTabToolStripMenuItem})
            Me.CompositionToolStripMenuItem.Name = "CompositionToolStripMenuItem"
            Me.CompositionToolStripMenuItem.Text = "&Composition"
            '
            'VerifyToolStripMenuItem
            '
            Me.VerifyToolStripMenuItem.Name = "VerifyToolStripMenuItem"
            Me.VerifyToolStripMenuItem.Text = "&Verify"
            '
            'FirstTabToolStripMenuItem
            '
            Me.FirstTabToolStripMenuItem.Name = "FirstTabToolStripMenuItem"
            Me.FirstTabToolStripMenuItem.Text = "&First Tab"
            '
            'LastTabToolStripMenuItem
            '
            Me.LastTabToolStripMenuItem.Name = "LastTabToolStripMenuItem"
            Me.LastTabToolStripMenuItem.Text = "&Last Tab"
            '
            'CompositionForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(884, 561)
            Me.Controls.Add(Me.tabControlInfo)
            Me.Controls.Add(Me.tsComposition)
            Me.Controls.Add(Me.mnuComposition)
            Me.MainMenuStrip = Me.mnuComposition
            Me.Name = "CompositionForm"
            Me.Text = "Composition"
            Me.tabControlInfo.ResumeLayout(False)
            Me.tabFactors.ResumeLayout(False)
            Me.tabProximates.ResumeLayout(False)
            Me.tabInorganics.ResumeLayout(False)
            Me.tabVitamins.ResumeLayout(False)
            Me.tabVitaminFractions.ResumeLayout(False)
            Me.tabSFAper100gFA.ResumeLayout(False)
            Me.tabSFAper100gFood.ResumeLayout(False)
            Me.tabMUFAper100gFA.ResumeLayout(False)
            Me.tabMUFAper100gFood.ResumeLayout(False)
            Me.tabPUFAper100gFA.ResumeLayout(False)
            Me.tabPUFAper100gFood.ResumeLayout(False)
            Me.tabOFAper100gFood.ResumeLayout(False)
            Me.tabPhytosterols.ResumeLayout(False)
            Me.tabOrganicAcids.ResumeLayout(False)
            Me.tabLabelling.ResumeLayout(False)
            Me.tabNotes.ResumeLayout(False)
            Me.tabInformation.ResumeLayout(False)
            CType(Me.dgvFactors, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvNotes, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvInformation, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel2.ResumeLayout(False)
            Me.SplitContainer2.Panel1.ResumeLayout(False)
            Me.SplitContainer2.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer2.ResumeLayout(False)
            Me.SplitContainer4.Panel1.ResumeLayout(False)
            Me.SplitContainer4.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer4.ResumeLayout(False)
            Me.SplitContainer1.Panel1.ResumeLayout(False)
            Me.SplitContainer1.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer1.ResumeLayout(False)
            Me.SplitContainer3.Panel1.ResumeLayout(False)
            Me.SplitContainer3.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer3.ResumeLayout(False)
            Me.SplitContainer5.Panel1.ResumeLayout(False)
            Me.SplitContainer5.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer5.ResumeLayout(False)
            Me.SplitContainer6.Panel1.ResumeLayout(False)
            Me.SplitContainer6.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer6.ResumeLayout(False)
            Me.SplitContainer7.Panel1.ResumeLayout(False)
            Me.SplitContainer7.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer7.ResumeLayout(False)
            Me.SplitContainer8.Panel1.ResumeLayout(False)
            Me.SplitContainer8.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer8.ResumeLayout(False)
            Me.SplitContainer10.Panel1.ResumeLayout(False)
            Me.SplitContainer10.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer10.ResumeLayout(False)
            Me.SplitContainer11.Panel1.ResumeLayout(False)
            Me.SplitContainer11.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer11.ResumeLayout(False)
            Me.SplitContainer12.Panel1.ResumeLayout(False)
            Me.SplitContainer12.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer12.ResumeLayout(False)
            Me.SplitContainer13.Panel1.ResumeLayout(False)
            Me.SplitContainer13.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer13, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer13.ResumeLayout(False)
            Me.SplitContainer14.Panel1.ResumeLayout(False)
            Me.SplitContainer14.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer14, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer14.ResumeLayout(False)
            Me.SplitContainer9.Panel1.ResumeLayout(False)
            Me.SplitContainer9.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer9.ResumeLayout(False)
            Me.SplitContainer15.Panel1.ResumeLayout(False)
            Me.SplitContainer15.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer15, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer15.ResumeLayout(False)
            Me.SplitContainer16.Panel1.ResumeLayout(False)
            Me.SplitContainer16.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer16, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer16.ResumeLayout(False)
            Me.SplitContainer17.Panel1.ResumeLayout(False)
            Me.SplitContainer17.Panel2.ResumeLayout(False)
            CType(Me.SplitContainer17, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SplitContainer17.ResumeLayout(False)
            CType(Me.dgvProximates, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvInorganics, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvVitamins, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvVitaminFractions, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvSFAper100gFA, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvSFAper100gFood, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvMUFAper100gFA, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvMUFAper100gFood, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvPUFAper100gFA, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvPUFAper100gFood, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvOFAper100gFood, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvPhytosterols, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvOrganicAcids, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.dgvLabelling, System.ComponentModel.ISupportInitialize).EndInit()
            Me.tsComposition.ResumeLayout(False)
            Me.tsComposition.PerformLayout()
            Me.mnuComposition.ResumeLayout(False)
            Me.mnuComposition.PerformLayout()
            Me.ResumeLayout(False)
            Me.PerformLayout()
            '
            'Handlers of the code parts: the value-column guards and the edit handlers of the
            'nutrient grids, the notes grid's edit, closing and the tool strip merge.
            '
            AddHandler Me.dgvProximates.CellBeginEdit, AddressOf Me.HandleCellBeginEdit
            AddHandler Me.dgvProximates.CellEndEdit, AddressOf Me.OnCellStateV
            AddHandler Me.dgvInorganics.CellBeginEdit, AddressOf Me.HandleCellEndEdit
            AddHandler Me.dgvInorganics.CellEndEdit, AddressOf Me.OnCellStateW
            AddHandler Me.dgvVitamins.CellBeginEdit, AddressOf Me.HandleCellLeave
            AddHandler Me.dgvVitamins.CellEndEdit, AddressOf Me.OnCellStateI
            AddHandler Me.dgvVitaminFractions.CellBeginEdit, AddressOf Me.HandleCellEnter
            AddHandler Me.dgvVitaminFractions.CellEndEdit, AddressOf Me.OnCellStateJ
            AddHandler Me.dgvSFAper100gFood.CellBeginEdit, AddressOf Me.HandleRowEnter
            AddHandler Me.dgvSFAper100gFood.CellEndEdit, AddressOf Me.OnCellStateC
            AddHandler Me.dgvMUFAper100gFood.CellBeginEdit, AddressOf Me.HandleRowLeave
            AddHandler Me.dgvMUFAper100gFood.CellEndEdit, AddressOf Me.OnCellStateU
            AddHandler Me.dgvPUFAper100gFood.CellBeginEdit, AddressOf Me.HandleCellClick
            AddHandler Me.dgvPUFAper100gFood.CellEndEdit, AddressOf Me.OnCellStateX
            AddHandler Me.dgvOFAper100gFood.CellBeginEdit, AddressOf Me.HandleCellDoubleClick
            AddHandler Me.dgvOFAper100gFood.CellEndEdit, AddressOf Me.OnCellStateQ
            AddHandler Me.dgvPhytosterols.CellBeginEdit, AddressOf Me.HandleRowValidating
            AddHandler Me.dgvPhytosterols.CellEndEdit, AddressOf Me.OnCellStateT
            AddHandler Me.dgvOrganicAcids.CellBeginEdit, AddressOf Me.HandleCellValidating
            AddHandler Me.dgvOrganicAcids.CellEndEdit, AddressOf Me.OnCellStateR
            AddHandler Me.dgvLabelling.CellBeginEdit, AddressOf Me.HandleCellFormat
            AddHandler Me.dgvLabelling.CellEndEdit, AddressOf Me.OnCellStateE
            AddHandler Me.dgvNotes.CellEndEdit, AddressOf Me.OnCellStateK
            AddHandler Me.FormClosing, AddressOf Me.HandleFormClosing
            AddHandler Me.Activated, AddressOf Me.ApplyToolStripLayout
            AddHandler Me.Deactivate, AddressOf Me.ApplyToolStripVisibility
        End Sub

    End Class
End Namespace

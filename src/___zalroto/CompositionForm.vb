' Declares the controls and the state fields of a sealed Windows Forms form built around one
' TabControl with seventeen tab pages. Each tab page has a DataGridView whose name matches it.
' Fourteen of those names also have a chart, and three have a second one, so there are seventeen
' charts and seventeen SplitContainers in all. A ToolStrip and a MenuStrip hold commands named in
' parallel, and fourteen groups of seven grid columns share one naming pattern. Because the
' controls are WithEvents fields, methods bound with Handles clauses stay attached to whatever
' control a field currently holds.
Namespace ___zalroto
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Public NotInheritable Class CompositionForm
        Inherits System.Windows.Forms.Form

        'переменная, указывающая на контейнер компонентов.
        Private _components As System.ComponentModel.IContainer

        ''' <summary>
        ''' Friend lets any code in the same assembly read or replace these fields. WithEvents makes
        ''' the compiler wrap each field in a property whose setter unhooks Handles-bound methods
        ''' from the old control and hooks them to the new one. Assigning Nothing therefore silently
        ''' detaches those handlers.
        ''' </summary>
        Friend WithEvents tabControlInfo As System.Windows.Forms.TabControl
        ''' <summary>
        ''' SFA, MUFA and PUFA each get two tabs, one per100gFA and one per100gFood, while OFA has
        ''' only the per100gFood tab. The order of these fields does not set the order of the tabs
        ''' on screen; the TabControl's TabPages collection does.
        ''' </summary>
        Friend WithEvents tabFactors As System.Windows.Forms.TabPage
        Friend WithEvents tabProximates As System.Windows.Forms.TabPage
        Friend WithEvents tabInorganics As System.Windows.Forms.TabPage
        Friend WithEvents tabVitamins As System.Windows.Forms.TabPage
        Friend WithEvents tabVitaminFractions As System.Windows.Forms.TabPage
        Friend WithEvents tabSFAper100gFA As System.Windows.Forms.TabPage
        Friend WithEvents tabSFAper100gFood As System.Windows.Forms.TabPage
        Friend WithEvents tabMUFAper100gFA As System.Windows.Forms.TabPage
        Friend WithEvents tabMUFAper100gFood As System.Windows.Forms.TabPage
        Friend WithEvents tabPUFAper100gFA As System.Windows.Forms.TabPage
        Friend WithEvents tabPUFAper100gFood As System.Windows.Forms.TabPage
        Friend WithEvents tabOFAper100gFood As System.Windows.Forms.TabPage
        Friend WithEvents tabPhytosterols As System.Windows.Forms.TabPage
        Friend WithEvents tabOrganicAcids As System.Windows.Forms.TabPage
        Friend WithEvents tabLabelling As System.Windows.Forms.TabPage
        Friend WithEvents tabNotes As System.Windows.Forms.TabPage
        Friend WithEvents tabInformation As System.Windows.Forms.TabPage
        ''' <summary>
        ''' DataGridView fields are declared interleaved with SplitContainers and charts, so their
        ''' position here does not group them by kind or by tab. Each one pairs with a tab field by
        ''' the name after the dgv and tab prefixes.
        ''' </summary>
        Friend WithEvents dgvFactors As System.Windows.Forms.DataGridView
        Friend WithEvents dgvNotes As System.Windows.Forms.DataGridView
        Friend WithEvents dgvInformation As System.Windows.Forms.DataGridView
        ''' <summary>
        ''' Description and Value are the only column fields whose names carry no tab or grid word.
        ''' A column declaration does not record which grid owns it; that is fixed only when the
        ''' column is added to a grid's Columns collection. A column that already belongs to one
        ''' grid cannot be added to another.
        ''' </summary>
        Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Value As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Panel2 As System.Windows.Forms.Panel
        ''' <summary>
        ''' The SplitContainer numbers do not follow the order of the tab fields. SplitContainer1 is
        ''' declared beside dgvVitamins and SplitContainer2 beside dgvProximates, so a container's
        ''' number alone does not identify its tab.
        ''' </summary>
        Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvVitamins As System.Windows.Forms.DataGridView
        Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvProximates As System.Windows.Forms.DataGridView
        ''' <summary>
        ''' Chart comes from the System.Windows.Forms.DataVisualization.Charting assembly, separate
        ''' from core Windows Forms, so the project needs that reference for this file to compile.
        ''' Eleven grids have exactly one chart with a matching name.
        ''' </summary>
        Friend WithEvents chartProximates As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvVitaminFractions As System.Windows.Forms.DataGridView
        Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvInorganics As System.Windows.Forms.DataGridView
        Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvSFAper100gFA As System.Windows.Forms.DataGridView
        Friend WithEvents chartSFAper100gFA As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvSFAper100gFood As System.Windows.Forms.DataGridView
        Friend WithEvents chartSFAper100gFood As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvMUFAper100gFA As System.Windows.Forms.DataGridView
        Friend WithEvents chartMUFAper100gFA As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvMUFAper100gFood As System.Windows.Forms.DataGridView
        Friend WithEvents chartMUFAper100gFood As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvLabelling As System.Windows.Forms.DataGridView
        Friend WithEvents chartLabelling As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvPUFAper100gFA As System.Windows.Forms.DataGridView
        Friend WithEvents chartPUFAper100gFA As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer11 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvPUFAper100gFood As System.Windows.Forms.DataGridView
        Friend WithEvents chartPUFAper100gFood As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer12 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvOFAper100gFood As System.Windows.Forms.DataGridView
        Friend WithEvents chartOFAper100gFood As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer13 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvPhytosterols As System.Windows.Forms.DataGridView
        Friend WithEvents chartPhytosterols As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer14 As System.Windows.Forms.SplitContainer
        Friend WithEvents dgvOrganicAcids As System.Windows.Forms.DataGridView
        Friend WithEvents chartOrganicAcids As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer15 As System.Windows.Forms.SplitContainer
        ''' <summary>
        ''' Inorganics, Vitamins and VitaminFractions are the only names with a second chart,
        ''' suffixed 2. These six charts are declared after all the others, each pair next to its
        ''' own SplitContainer (15, 16 and 17) rather than next to its grid.
        ''' </summary>
        Friend WithEvents chartInorganics As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents chartInorganics2 As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer16 As System.Windows.Forms.SplitContainer
        Friend WithEvents chartVitamins As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents chartVitamins2 As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents SplitContainer17 As System.Windows.Forms.SplitContainer
        Friend WithEvents chartVitaminFractions As System.Windows.Forms.DataVisualization.Charting.Chart
        Friend WithEvents chartVitaminFractions2 As System.Windows.Forms.DataVisualization.Charting.Chart
        ''' <summary>
        ''' Save, Verify, FirstTab and LastTab appear both as tool strip buttons and as menu items
        ''' of matching name, and Print matches PrintExportToolStripMenuItem. A change made to one
        ''' of these commands has a namesake on the other strip.
        ''' </summary>
        Friend WithEvents tsComposition As System.Windows.Forms.ToolStrip
        Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
        ''' <summary>
        ''' The separators are numbered across both strips: 2 and 3 are declared among the tool
        ''' strip buttons, and 1 among the menu items.
        ''' </summary>
        Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents tsbVerify As System.Windows.Forms.ToolStripButton
        Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
        Friend WithEvents tsbFirstTab As System.Windows.Forms.ToolStripButton
        Friend WithEvents tsbLastTab As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents mnuComposition As System.Windows.Forms.MenuStrip
        Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents PrintExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents CompositionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents VerifyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents FirstTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents LastTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        ''' <summary>
        ''' HelpProvider supplies per-control help strings or help-file topics through extender
        ''' properties and shows them when the user presses F1 on a control. Without those
        ''' per-control settings, this field adds no help behaviour.
        ''' </summary>
        Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
        ''' <summary>
        ''' Fourteen column groups follow, each of seven columns in the same order: Name, Per100g,
        ''' PerRecipe, PerPortion, FieldName, TableName and OriginalValue. The Proximates group
        ''' differs only in naming: ProximateThisRecipe takes the third slot, and its last three
        ''' columns use the plural Proximates prefix.
        ''' </summary>
        Friend WithEvents ProximateName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProximatePer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProximateThisRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProximatePerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProximatesFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProximatesTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProximatesOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicsFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicsTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents InorganicsOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabelName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabelPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabelPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabelPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabellingFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabellingTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LabellingOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFAName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFAPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFAPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFAPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFAFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFATableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFAOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents MUFAFoodOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFAName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFAPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFAPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFAPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFAFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFATableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OFAOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidsFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidsTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents OrganicAcidsOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolsFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolsTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PhytosterolsOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFAName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFAPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFAPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFAPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFAFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFATableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFAOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PUFAFoodOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFAName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFAPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFAPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFAPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFAFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFATableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFAOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SFAFoodOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminFractionsOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminPer100g As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminPerRecipe As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminPerPortion As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminsFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminsTableName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents VitaminsOriginalValue As System.Windows.Forms.DataGridViewTextBoxColumn
        ''' <summary>
        ''' Factors has three columns, Description, Value and FieldName, with no TableName or
        ''' OriginalValue counterpart to the fourteen groups above.
        ''' </summary>
        Friend WithEvents FactorsDescription As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FactorsValue As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FactorsFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
        ''' <summary>
        ''' These columns carry no tab word in their names, so which grid shows them cannot be read
        ''' from the declarations.
        ''' </summary>
        Friend WithEvents GroupName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FoodCode As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FoodName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FootNoteDescription As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FootNoteREf As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FootNoteGroup As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FootNoteConst As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents NutrientFootnote As System.Windows.Forms.DataGridViewTextBoxColumn

        ''' <summary>
        ''' A public field has no setter logic, so any code holding the form can write any Long
        ''' here. It starts at 0, and arithmetic that goes past the Long range throws
        ''' OverflowException instead of wrapping, under VB's default integer checks.
        ''' </summary>
        Public LastModifiedTicks As Long
        ''' <summary>
        ''' This private Long is a separate field from the public LastModifiedTicks; outside code
        ''' sees only the public one, and writing either one never changes the other.
        ''' </summary>
        Private _loadedTicks As Long
        ''' <summary>
        ''' Starts as Nothing, so calling a String instance method such as Trim on it before it is
        ''' assigned throws NullReferenceException.
        ''' </summary>
        Private _currentName As String
        ''' <summary>
        ''' Decimal stores base-10 digits exactly, so 0.1D + 0.2D gives exactly 0.3D, where Double
        ''' gives 0.30000000000000004. Results beyond about 7.9E28 throw OverflowException.
        ''' </summary>
        Private _referenceAmount As Decimal
        ''' <summary>
        ''' Public and starting at 0. Because it is Decimal, dividing by it while it is still 0
        ''' throws DivideByZeroException instead of yielding Infinity as Double would.
        ''' </summary>
        Public TotalAmount As Decimal
        ''' <summary>
        ''' At class level Dim means Private, the same access as the Private fields around it. The
        ''' field starts as Nothing.
        ''' </summary>
        Dim _lastFilePath As String

        ''' <summary>
        ''' In a comma list sharing one As clause, every name gets that type, so all five are
        ''' Boolean and start False. Similar names declared later, such as _isLoaded or _isChanged,
        ''' are separate fields, and setting one never updates another.
        ''' </summary>
        Private _isLoading, _dataLoaded, _isPrimaryGridLocked, _isCellClickPending, _hasUnsavedChanges As Boolean
        ''' <summary>
        ''' Starts at 0, which is also the first position in a zero-based list. A 0 here therefore
        ''' cannot mean nothing chosen, unlike Windows Forms selection properties that use -1 for
        ''' that.
        ''' </summary>
        Public SelectedIndex As Integer
        ''' <summary>
        ''' Title is a plain field, separate from the form's Text property that holds the caption,
        ''' so assigning it does not change the window caption by itself.
        ''' </summary>
        Public Title As String

        ''' <summary>
        ''' Each Boolean declared with Dim from here down is Private and starts False. None of them
        ''' shares storage or logic with another, so each flag changes only when code assigns it
        ''' directly.
        ''' </summary>
        Dim _isExporting, _isHeaderFlagged, _isFooterFlagged, _isCalculated, _isThirdGridReady, _isChanged As Boolean
        Dim _isFifthGridReady, _isEditing, _isSelecting, _isBusy, _isCellCommitPending, _gridReady As Boolean
        Dim _isLoaded, _initialized, _isHidden, _isEnabled, _isLocked, _isRebuilt As Boolean
        Dim _isInitializing, _isClosing, _isUpdating, _isRefreshing, _isSynced, _isDrawing As Boolean
        Dim _isResized, _isMarked, _isChecked, _isPending, _isCommitted, _isStale As Boolean
        ''' <summary>
        ''' Decimal is a value type, so this field and the other Decimal fields below start at 0D,
        ''' never Nothing. A stored 0 cannot be told apart from one that was computed.
        ''' </summary>
        Dim _totalValue As Decimal
        Dim _isConfirmed As Boolean
        Dim _averageValue As Decimal

        ''' <summary>
        ''' Starts as Nothing, so reading a member through it before a grid is assigned throws
        ''' NullReferenceException. Its type name is written unqualified, unlike the control fields,
        ''' and resolves through the namespace imports in effect.
        ''' </summary>
        Dim _activeGrid As DataGridView
        Dim _tabState As ViewState
        ''' <summary>
        ''' _minimumValue and _maximumValue both start at 0D. Until either is assigned, a check that
        ''' a value lies between them accepts only 0.
        ''' </summary>
        Dim _minimumValue As Decimal
        Dim _isReset As Boolean
        Dim _maximumValue As Decimal
        ''' <summary>
        ''' Starts at 0D: multiplying by it before it is assigned yields 0 for any input (for
        ''' example, 12.5D times 0D gives 0D), and dividing by it throws DivideByZeroException.
        ''' </summary>
        Dim _scaleFactor As Decimal
        Dim _rawValue As Decimal
        Dim _adjustedValue As Decimal
        ''' <summary>
        ''' Despite its name, this is an instance field, not Shared, so each open form holds its own
        ''' value, starting at 0D.
        ''' </summary>
        Dim _sharedAmount As Decimal
    End Class
End Namespace

Namespace ___zalroto
Partial Public NotInheritable Class CompositionForm
    Inherits Form

#Region "Members"

    ''' <summary>
    ''' Recipe: the composition of the recipe whose item grid SaveRecipe hands over. Food: one food
    ''' of the COFIDS database, with its information, factors and notes tabs.
    ''' </summary>
    Friend Enum ViewState
        Recipe
        Food
    End Enum

    ''' <summary>The portion weight (g).</summary>
    Friend cue As Decimal
    ''' <summary>Set by SaveRecipe from the recipe's check box.</summary>
    Friend ctS As Boolean
    ''' <summary>The recipe's cooking loss (%).</summary>
    Friend ctT As Decimal
    ''' <summary>The recipe's item grid: food id in column 0, quantity (g) in column 3.</summary>
    Friend ctU As DataGridView
    ''' <summary>The recipe's weight after the loss (g).</summary>
    Friend ctV As Decimal
    Private _idList As String
    Private _selectedKey As String = String.Empty

    ''' <summary>The food ids shown, joined by the separator SaveRecipe joins them with.</summary>
    Friend Property cuf() As String
        Get
            Return _idList
        End Get
        Set(ByVal value As String)
            _idList = value
        End Set
    End Property

    Friend Property ctX() As ViewState
        Get
            Return _tabState
        End Get
        Set(ByVal value As ViewState)
            _tabState = value
        End Set
    End Property

#End Region

#Region "Loading"

    Private Sub LoadComposition(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim tables As New NutritionPro.COFIDSDataSet()
        For Each grid As DataGridView In NutrientGrids()
            FillNutrientGrid(grid, tables.Tables(CStr(grid.Tag)))
            ' A recipe's values are worked out from its ingredients: there is no food to write them to.
            If _tabState = ViewState.Recipe Then grid.ReadOnly = True
        Next
        If _tabState = ViewState.Food Then
            ' Each tab that fails to load says why and leaves the others open.
            For Each load As Action In New Action() {AddressOf BuildResultsGrid, AddressOf LoadDataGridViews, AddressOf LoadConfigList}
                Try
                    load()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
            Next
        End If
    End Sub

    Private Function NutrientGrids() As DataGridView()
        Return New DataGridView() {dgvProximates, dgvInorganics, dgvVitamins, dgvVitaminFractions, dgvSFAper100gFA, dgvSFAper100gFood, dgvMUFAper100gFA, dgvMUFAper100gFood, dgvPUFAper100gFA, dgvPUFAper100gFood, dgvOFAper100gFood, dgvPhytosterols, dgvOrganicAcids, dgvLabelling}
    End Function

    ''' <summary>
    ''' One row per nutrient of the grid's table (each text column with a numeric twin named
    ''' ...Value): per recipe sums each ingredient's value per 100 g times its quantity over 100;
    ''' per 100 g and per portion scale that by 100 and by cue over the weight ctV (0 when ctV is 0).
    ''' </summary>
    Private Sub FillNutrientGrid(ByVal grid As DataGridView, ByVal table As DataTable)
        Dim fields As New List(Of String)
        For Each column As DataColumn In table.Columns
            If table.Columns.Contains(column.ColumnName & "Value") Then fields.Add(column.ColumnName)
        Next
        Dim totals(fields.Count - 1) As Decimal
        Dim ids() As String = Split(_idList, Placeholder.DecodeText(ChrW(19)))
        For i As Integer = 0 To ids.Length - 1
            Dim quantity As Decimal = If(ctU Is Nothing, TotalAmount, CDec(ctU.Item(3, i).Value))
            Dim values() As Object = Connections.ReadCompositionValues(table.TableName, FoodIdColumn(table.TableName), CLng(ids(i)), fields)
            For f As Integer = 0 To fields.Count - 1
                If Not IsDBNull(values(f)) Then totals(f) += CDec(values(f)) * quantity / 100
            Next
        Next
        grid.Rows.Clear()
        For f As Integer = 0 To fields.Count - 1
            Dim per100g As Decimal = 0D
            Dim perPortion As Decimal = 0D
            If ctV > 0 Then
                per100g = Math.Round(totals(f) * 100 / ctV, 3)
                perPortion = Math.Round(totals(f) * cue / ctV, 3)
            End If
            grid.Rows.Add(fields(f), per100g, Math.Round(totals(f), 3), perPortion, fields(f), table.TableName, per100g)
        Next
        ShowCharts(grid)
    End Sub

    ''' <summary>The name of the table's food id column, as the typed dataset names it.</summary>
    Private Function FoodIdColumn(ByVal tableName As String) As String
        Return CType(CallByName((New NutritionPro.COFIDSDataSet()).Tables(tableName), "FoodIdColumn", CallType.Get), DataColumn).ColumnName
    End Function

    ''' <summary>The charts beside a grid show its per 100 g column; a second chart (its name ending in 2) its per portion column.</summary>
    Private Sub ShowCharts(ByVal grid As DataGridView)
        For Each chart As DataVisualization.Charting.Chart In ChartsOf(CType(grid.Parent.Parent, SplitContainer).Panel2)
            Dim column As Integer = If(chart.Name.EndsWith("2"), 3, 1)
            chart.Series(0).Points.Clear()
            For Each row As DataGridViewRow In grid.Rows
                chart.Series(0).Points.AddXY(CStr(row.Cells(0).Value), Val(CStr(row.Cells(column).Value)))
            Next
        Next
    End Sub

    Private Function ChartsOf(ByVal parent As Control) As List(Of DataVisualization.Charting.Chart)
        Dim charts As New List(Of DataVisualization.Charting.Chart)
        For Each child As Control In parent.Controls
            If TypeOf child Is DataVisualization.Charting.Chart Then
                charts.Add(CType(child, DataVisualization.Charting.Chart))
            Else
                charts.AddRange(ChartsOf(child))
            End If
        Next
        Return charts
    End Function

#End Region

#Region "Editing"

    ''' <summary>An edited per 100 g value: its row's per recipe and per portion values and the charts follow it.</summary>
    Private Sub ZoomID(ByVal value As String, ByVal grid As DataGridView)
        Dim per100g As Decimal = CDec(Val(value))
        grid.CurrentRow.Cells(2).Value = Math.Round(per100g * ctV / 100, 3)
        grid.CurrentRow.Cells(3).Value = Math.Round(per100g * cue / 100, 3)
        ShowCharts(grid)
    End Sub

    ''' <summary>
    ''' Writes the rows whose per 100 g value differs from the value loaded (text as entered, and
    ''' its number in the ...Value twin) to the grid's table for the food shown.
    ''' </summary>
    Private Sub SaveNutrientGrid(ByVal grid As DataGridView)
        For Each row As DataGridViewRow In grid.Rows
            If CStr(row.Cells(1).Value) <> CStr(row.Cells(6).Value) Then
                Connections.SaveFoodField(CStr(row.Cells(5).Value), FoodIdColumn(CStr(row.Cells(5).Value)), CStr(row.Cells(4).Value), CStr(row.Cells(1).Value), CLng(_idList))
                Connections.SaveFoodField(CStr(row.Cells(5).Value), FoodIdColumn(CStr(row.Cells(5).Value)), CStr(row.Cells(4).Value) & "Value", CDec(Val(CStr(row.Cells(1).Value))), CLng(_idList))
                row.Cells(6).Value = row.Cells(1).Value
            End If
        Next
    End Sub

    ''' <summary>The factors grid: each row's value to the field its hidden field-name column names.</summary>
    Private Sub UpdateGridColumns()
        For i As Integer = 1 To dgvFactors.RowCount - 1
            Connections.SaveFoodField("Factors", Placeholder.DecodeText("yPP[v["), CStr(dgvFactors.Item(2, i).Value), dgvFactors.Item(1, i).Value, CLng(_idList))
        Next
        _dataLoaded = False
    End Sub

    ''' <summary>The notes grid: each footnote's group, constant and text.</summary>
    Private Sub SaveRowValues()
        For Each row As DataGridViewRow In dgvNotes.Rows
            Connections.SaveNutrientFootnote(CStr(row.Cells(1).Value), CStr(row.Cells(4).Value), CStr(row.Cells(5).Value), CStr(row.Cells(6).Value), CStr(row.Cells(7).Value))
        Next
        _gridReady = False
    End Sub

    Private Sub ReportPrimaryGridError()
        SaveNutrientGrid(dgvSFAper100gFA)
        _isCellClickPending = False
    End Sub

    Private Sub ResetCellCommitFlag()
        SaveNutrientGrid(dgvMUFAper100gFA)
        _isCellCommitPending = False
    End Sub

    Private Sub ReportSecondaryGridError()
        SaveNutrientGrid(dgvPUFAper100gFA)
        _isCalculated = False
    End Sub

    Private Sub ReportThirdGridError()
        SaveNutrientGrid(dgvProximates)
        _isThirdGridReady = False
    End Sub

    Private Sub ReportFourthGridError()
        SaveNutrientGrid(dgvInorganics)
        _isEditing = False
    End Sub

    Private Sub SaveCellValues()
        SaveNutrientGrid(dgvVitamins)
        _isBusy = False
    End Sub

    Private Sub ReportSeventhGridError()
        SaveNutrientGrid(dgvVitaminFractions)
        _isSelecting = False
    End Sub

    Private Sub ReportPrimaryCellError()
        SaveNutrientGrid(dgvSFAper100gFood)
        _isPrimaryGridLocked = False
    End Sub

    Private Sub ReportFifthGridError()
        SaveNutrientGrid(dgvMUFAper100gFood)
        _isChanged = False
    End Sub

    Private Sub ReportSixthGridError()
        SaveNutrientGrid(dgvPUFAper100gFood)
        _isFifthGridReady = False
    End Sub

    Private Sub ReportHeaderError()
        SaveNutrientGrid(dgvOFAper100gFood)
        _isHeaderFlagged = False
    End Sub

    Private Sub ReportFooterError()
        SaveNutrientGrid(dgvPhytosterols)
        _isFooterFlagged = False
    End Sub

    Private Sub ReportLicenseGridError()
        SaveNutrientGrid(dgvOrganicAcids)
        _isExporting = False
    End Sub

    Private Sub ReportLicenseGridAltError()
        SaveNutrientGrid(dgvLabelling)
        _hasUnsavedChanges = False
    End Sub

#End Region

End Class
End Namespace

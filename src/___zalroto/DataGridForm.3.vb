Namespace ___zalroto
Partial Public NotInheritable Class DataGridForm
    Inherits Form

#Region "Members"

    ''' <summary>
    ''' The food's ID in COFIDS.
    ''' </summary>
    Public cuf As String
    ''' <summary>
    ''' Grams of the food in the recipe.
    ''' </summary>
    Public cgK As Decimal
    ''' <summary>
    ''' Portion size in grams.
    ''' </summary>
    Public cue As Decimal
    ''' <summary>
    ''' The recipe's weight after its adjustment, in grams.
    ''' </summary>
    Public ctV As Decimal
    ''' <summary>
    ''' Number of items (rows of ctU).
    ''' </summary>
    Public cgN As Integer
    ''' <summary>
    ''' The items, as the recipe's item grid holds them (ID, percentage, food name ...).
    ''' </summary>
    Public ctU As DataGridView

    ''' <summary>
    ''' The nutrient rows of NutrientGrid and dlG, in their order: name, unit, the COFIDS column
    ''' (p Proximates, i Inorganics, v Vitamins) and the factor its value per 100 g is taken by.
    ''' Row 11, fibre, is AOAC fibre or Englyst fibre as the UseAOACFibre setting says.
    ''' </summary>
    Private Shared ReadOnly _nutrientRows As Object(,) = {
        {"Energy", "kcal", "p.KCALSValue", 1D},
        {"Energy", "kJ", "p.KJValue", 1D},
        {"Protein", "g", "p.PROTValue", 1D},
        {"Carbohydrate", "g", "p.CHOValue", 1D},
        {"Total sugars", "g", "p.TOTSUGValue", 1D},
        {"Starch", "g", "p.STARValue", 1D},
        {"Fat", "g", "p.FATValue", 1D},
        {"Saturates", "g", "p.SATFODValue", 1D},
        {"Monounsaturates", "g", "p.MONOFODValue", 1D},
        {"Polyunsaturates", "g", "p.POLYFODValue", 1D},
        {"Trans fatty acids", "g", "p.FODTRANSValue", 1D},
        {"Fibre", "g", "p.ENGFIBValue", 1D},
        {"Sodium", "g", "i.NAValue", 0.001D},
        {"Salt", "g", "i.NAValue", 0.0025D},
        {"Water", "g", "p.WATERValue", 1D},
        {"Alcohol", "g", "p.ALCOValue", 1D},
        {"Sodium", "mg", "i.NAValue", 1D},
        {"Potassium", "mg", "i.KValue", 1D},
        {"Calcium", "mg", "i.CAValue", 1D},
        {"Magnesium", "mg", "i.MGValue", 1D},
        {"Phosphorus", "mg", "i.PValue", 1D},
        {"Iron", "mg", "i.FEValue", 1D},
        {"Copper", "mg", "i.CUValue", 1D},
        {"Zinc", "mg", "i.ZNValue", 1D},
        {"Chloride", "mg", "i.CLValue", 1D},
        {"Manganese", "mg", "i.MNValue", 1D},
        {"Selenium", "µg", "i.SEValue", 1D},
        {"Iodine", "µg", "i.IValue", 1D},
        {"Vitamin A (retinol equivalent)", "µg", "v.RETEQUValue", 1D},
        {"Carotene", "µg", "v.CAREQUValue", 1D},
        {"Vitamin D", "µg", "v.VITDValue", 1D},
        {"Vitamin E", "mg", "v.VITEValue", 1D},
        {"Thiamin", "mg", "v.THIAValue", 1D},
        {"Riboflavin", "mg", "v.RIBOValue", 1D},
        {"Niacin", "mg", "v.NIACValue", 1D},
        {"Tryptophan/60", "mg", "v.TRYP60Value", 1D},
        {"Vitamin B6", "mg", "v.VITB6Value", 1D},
        {"Vitamin B12", "µg", "v.VITB12Value", 1D},
        {"Folate", "µg", "v.FOLTValue", 1D},
        {"Pantothenate", "mg", "v.PANTOValue", 1D},
        {"Biotin", "µg", "v.BIOTValue", 1D},
        {"Vitamin C", "mg", "v.VITCValue", 1D},
        {"Vitamin K1", "µg", "v.VITK1Value", 1D}}

#End Region

#Region "Loading"

    ''' <summary>
    ''' Shows or hides the in-recipe column and the per-portion grid.
    ''' </summary>
    Friend Sub htd(ByVal showRecipe As Boolean, ByVal showPortion As Boolean)
        PerRecipeColumn.Visible = showRecipe
        NutrientSplit.Panel2Collapsed = Not showPortion
    End Sub

    ''' <summary>
    ''' Reads the food cuf's nutrients from COFIDS into NutrientGrid (per 100 g and for cgK grams)
    ''' and dlG (for a portion of cue grams out of ctV grams), one row per nutrient; a value COFIDS
    ''' lacks stays empty.
    ''' </summary>
    Friend Sub hsn()
        Dim count As Integer = _nutrientRows.GetLength(0)
        Dim fields(count - 1) As String
        Dim values(count - 1) As Object
        Dim connection As New OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
        Dim command As OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader

        For i As Integer = 0 To count - 1
            fields(i) = CStr(_nutrientRows(i, 2))
        Next
        If My.Settings.UseAOACFibre Then fields(11) = "p.AOACFIBValue"

        command = New OleDb.OleDbCommand("SELECT " & String.Join(", ", fields.Distinct()) &
            " FROM (Proximates AS p LEFT JOIN Inorganics AS i ON i.FoodId = p.FoodId)" &
            " LEFT JOIN Vitamins AS v ON v.FoodId = p.FoodId WHERE p.FoodId = ?", connection)
        command.Parameters.AddWithValue("?", cuf)
        connection.Open()
        reader = command.ExecuteReader(CommandBehavior.CloseConnection)
        If reader.Read() Then
            For i As Integer = 0 To count - 1
                Dim value As Object = reader(fields(i).Substring(2))
                If Not IsDBNull(value) Then values(i) = CDec(value) * CDec(_nutrientRows(i, 3))
            Next
        End If
        reader.Close()

        NutrientGrid.Rows.Clear()
        dlG.Rows.Clear()
        For i As Integer = 0 To count - 1
            Dim per100g As Object = values(i)
            Dim inRecipe As Object = Nothing
            Dim perPortion As Object = Nothing
            If per100g IsNot Nothing Then
                inRecipe = CDec(per100g) * cgK / 100
                If ctV <> 0 Then perPortion = CDec(inRecipe) * cue / ctV
            End If
            NutrientGrid.Rows.Add(_nutrientRows(i, 0), _nutrientRows(i, 1), per100g, inRecipe)
            dlG.Rows.Add(_nutrientRows(i, 0), _nutrientRows(i, 1), perPortion)
        Next
    End Sub

#End Region

End Class
End Namespace

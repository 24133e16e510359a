Namespace ___zalroto
''' <summary>
''' A food's reference-intake percentages: DataGridForm.ShowOrHide fills the amounts and
''' percentages of dxD against the reference intakes this window reads from the Limits database
''' when it is made, one row each.
''' </summary>
Partial Public NotInheritable Class ChildForm2

    ''' <summary>
    ''' The rows of dxD in their order: name, unit and the reference intakes' column.
    ''' </summary>
    Private Shared ReadOnly _intakeRows As String(,) = {
        {"Energy", "kcal", "Calories"},
        {"Energy", "kJ", "KJ"},
        {"Fat", "g", "Fat"},
        {"Saturates", "g", "Saturates"},
        {"Carbohydrate", "g", "Carbohydrate"},
        {"Sugars", "g", "Sugars"},
        {"Protein", "g", "Protein"},
        {"Salt", "g", "Salt"},
        {"Vitamin A", "µg", "VitaminA"},
        {"Vitamin D", "µg", "VitaminD"},
        {"Vitamin E", "mg", "VitaminE"},
        {"Vitamin K", "µg", "VitaminK"},
        {"Vitamin C", "mg", "VitaminC"},
        {"Thiamin", "mg", "Thiamin"},
        {"Riboflavin", "mg", "Riboflavin"},
        {"Niacin", "mg", "Niacin"},
        {"Vitamin B6", "mg", "VitaminB6"},
        {"Folic acid", "µg", "FolacinFolicAcid"},
        {"Vitamin B12", "µg", "VitaminB12"},
        {"Biotin", "µg", "Biotin"},
        {"Pantothenic acid", "mg", "PantothenicAcid"},
        {"Potassium", "mg", "Potassium"},
        {"Chloride", "mg", "Chloride"},
        {"Calcium", "mg", "Calcium"},
        {"Phosphorus", "mg", "Phosphorus"},
        {"Magnesium", "mg", "Magnesium"},
        {"Iron", "mg", "Iron"},
        {"Zinc", "mg", "Zinc"},
        {"Copper", "mg", "Copper"},
        {"Manganese", "mg", "Manganese"},
        {"Fluoride", "mg", "Fluoride"},
        {"Selenium", "µg", "Selenium"},
        {"Chromium", "µg", "Chromium"},
        {"Molybdenum", "µg", "Molybdenum"},
        {"Iodine", "µg", "Iodine"}}

    Public Sub New()
        InitializeComponent()
        LoadReferenceIntakes()
    End Sub

    Private Sub LoadReferenceIntakes()
        Dim count As Integer = _intakeRows.GetLength(0)
        Dim columns(count - 1) As String
        Dim reader As OleDb.OleDbDataReader

        For i As Integer = 0 To count - 1
            columns(i) = _intakeRows(i, 2)
        Next

        reader = Connections.ExecuteReader("SELECT " & String.Join(", ", columns) & " FROM RDA_Vitamins_Minerals",
                                           My.Settings.LimitsConnectionString)
        reader.Read()
        dxD.Rows.Clear()
        For i As Integer = 0 To count - 1
            dxD.Rows.Add(_intakeRows(i, 0), _intakeRows(i, 1), Nothing, reader(columns(i)), Nothing)
        Next
        reader.Close()
    End Sub

End Class
End Namespace

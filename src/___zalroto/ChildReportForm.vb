Namespace ___zalroto
''' <summary>
''' The report window that MainForm.OpenChildForm opens after ReservedModuleB.kaz has worked out the
''' recipe's results: there is no report renderer here, so the window shows the results itself
''' (AppConstants._productInfo) and opens the traffic-light label from them.
''' </summary>
Partial Public NotInheritable Class ChildReportForm
    Inherits Form

    ''' <summary>
    ''' Shows the named report (the limits report or a custom report) with the results. The second
    ''' argument is lost at the only call (an empty string); nothing here uses it.
    ''' </summary>
    Friend Sub iey(ByVal reportName As String, ByVal reportParameter As String)
        Dim values As NutrientValues = AppConstants._productInfo
        ReportNameLabel.Text = reportName
        ResultsGrid.Rows.Clear()
        For index As Integer = 0 To 4
            Dim row As Integer = ResultsGrid.Rows.Add(NutrientNames(index), FormatAmount(index, Per100g(values)(index)), FormatNumber(IntakePer100g(values)(index), 0) & "%", FormatAmount(index, PerPortion(values)(index)), FormatNumber(IntakePerPortion(values)(index), 0) & "%")
            ResultsGrid.Rows(row).Cells(1).Style.BackColor = ColorTranslator.FromOle(CInt(ColoursPer100g(values)(index)))
            ResultsGrid.Rows(row).Cells(1).Style.SelectionBackColor = ResultsGrid.Rows(row).Cells(1).Style.BackColor
            ResultsGrid.Rows(row).Cells(3).Style.BackColor = ColorTranslator.FromOle(CInt(ColoursPerPortion(values)(index)))
            ResultsGrid.Rows(row).Cells(3).Style.SelectionBackColor = ResultsGrid.Rows(row).Cells(3).Style.BackColor
        Next
        TrafficLightButton.Enabled = True
    End Sub

    ''' <summary>Opens the traffic-light label filled with the per-portion values and colours (enabled once iey has shown them).</summary>
    Private Sub TrafficLightButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TrafficLightButton.Click
        Dim values As NutrientValues = AppConstants._productInfo
        Dim label As New NutritionForm
        Dim nameBoxes() As TextBox = {label.FatBox, label.SaturatesBox, label.SugarsBox, label.SaltBox, label.CaloriesBox}
        Dim valueBoxes() As TextBox = {label.FatValueBox, label.SaturatesValueBox, label.SugarsValueBox, label.SaltValueBox, label.CaloriesValueBox}
        For index As Integer = 0 To 4
            Dim colour As Color = ColorTranslator.FromOle(CInt(ColoursPerPortion(values)(index)))
            nameBoxes(index).BackColor = colour
            valueBoxes(index).BackColor = colour
            valueBoxes(index).Text = FormatAmount(index, PerPortion(values)(index)) & vbCrLf & FormatNumber(IntakePerPortion(values)(index), 0) & "%"
        Next
        label.CaloriesValueBox.Text = FormatNumber(PerPortion(values)(4) * AppConstants.KilojoulesPerCalorie, 0) & " kJ" & vbCrLf & label.CaloriesValueBox.Text
        label.Text = Text
        label.MdiParent = MdiParent
        label.Show()
    End Sub

#Region " Results "

    ' The five nutrients in the order of the results: fat, saturates, sugars, salt, energy.
    Private ReadOnly NutrientNames() As String = {"Fat", "Saturates", "Sugars", "Salt", "Energy"}

    Private Shared Function FormatAmount(ByVal index As Integer, ByVal amount As Decimal) As String
        If index = 4 Then Return FormatNumber(amount, 0) & " kcal"
        Return FormatNumber(amount, 1) & " g"
    End Function

    Private Shared Function Per100g(ByVal v As NutrientValues) As Decimal()
        Return {v.Value1, v.Value2, v.Value3, v.Value4, v.Value5}
    End Function

    Private Shared Function PerPortion(ByVal v As NutrientValues) As Decimal()
        Return {v.Value6, v.Value7, v.Value8, v.Value9, v.Value10}
    End Function

    Private Shared Function ColoursPer100g(ByVal v As NutrientValues) As Decimal()
        Return {v.Value11, v.Value12, v.Value13, v.Value14, v.Value15}
    End Function

    Private Shared Function ColoursPerPortion(ByVal v As NutrientValues) As Decimal()
        Return {v.Value16, v.Value17, v.Value18, v.Value19, v.Value20}
    End Function

    Private Shared Function IntakePer100g(ByVal v As NutrientValues) As Decimal()
        Return {v.Value21, v.Value22, v.Value23, v.Value24, v.Value25}
    End Function

    Private Shared Function IntakePerPortion(ByVal v As NutrientValues) As Decimal()
        Return {v.Value26, v.Value27, v.Value28, v.Value29, v.Value30}
    End Function

#End Region

End Class
End Namespace

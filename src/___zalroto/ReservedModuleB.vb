Namespace ___zalroto
''' <summary>
''' Works out the recipe's front-of-pack results for the limits report and the traffic-light label:
''' fat, saturates, sugars, salt and energy per 100 g and per portion, their traffic-light colours
''' from the Limits database and their shares of an adult's reference intake.
''' </summary>
Friend Module ReservedModuleB

  ' The Limits database's names for fat, saturates, sugars and salt (the traffic-light limits'
  ' column prefixes and the reference intakes' columns).
  Private ReadOnly LimitNames() As String = {"Fat", "Saturates", "Sugars", "Salt"}

  ''' <summary>
  ''' Puts the results into values, in fives ordered fat, saturates, sugars, salt, energy (kcal):
  ''' Value1-5 per 100 g, Value6-10 per portion, Value11-15 the colours per 100 g, Value16-20 the
  ''' colours per portion (as RGB values; white for energy, and for all when overrideLights is set),
  ''' Value21-25 the percentages of the reference intakes per 100 g, Value26-30 per portion.
  ''' amounts holds the recipe's totals (MainForm.ApplyNutritionValues: PL fat, Sat saturates,
  ''' TC sugars, Odd salt, Energy kcal); finishedWeight is the recipe's weight once made (the
  ''' adjusted total; per 100 g and per portion stay 0 when it is 0) and portionSize the weight of a
  ''' portion (g). The reference intakes are the Limits database's (RDA_Vitamins_Minerals). The only
  ''' call also passes the temporary folder, a file name that is lost (an empty string) and the
  ''' recipe window's title; what was done with them is not known (no report renderer here reads a
  ''' file) and nothing here uses them.
  ''' </summary>
  Public Sub kaz(ByVal amounts As Connections.NutrientAmounts, ByRef values As NutrientValues, ByVal folder As String,
                 ByVal fileName As String, ByVal title As String, ByVal portionSize As String, ByVal finishedWeight As String,
                 ByVal overrideLights As Boolean)
    Dim totals() As Decimal = {amounts.PL, amounts.Sat, amounts.TC, amounts.Odd, amounts.Energy}
    Dim weight As Decimal = CDec(AppConstants.jzy(finishedWeight))
    Dim portion As Decimal = CDec(AppConstants.jzy(portionSize))
    Dim per100g(4) As Decimal
    Dim perPortion(4) As Decimal
    Dim colours100g(4) As Integer
    Dim coloursPortion(4) As Integer
    Dim intakes(4) As Decimal

    Dim intakeReader As System.Data.OleDb.OleDbDataReader = Connections.ExecuteReader("SELECT Fat, Saturates, Sugars, Salt, Calories FROM RDA_Vitamins_Minerals", My.Settings.LimitsConnectionString)
    intakeReader.Read()
    For index As Integer = 0 To 3
      intakes(index) = CDec(intakeReader(LimitNames(index)))
    Next
    intakes(4) = CDec(intakeReader("Calories"))
    intakeReader.Close()

    Dim reader As System.Data.OleDb.OleDbDataReader = Connections.ExecuteReader("SELECT * FROM Traffic_Light_Limits", My.Settings.LimitsConnectionString)
    reader.Read()
    For index As Integer = 0 To 4
      If weight > 0 Then per100g(index) = totals(index) * 100D / weight
      perPortion(index) = per100g(index) * portion / 100D
      colours100g(index) = RGB(255, 255, 255)
      coloursPortion(index) = RGB(255, 255, 255)
      If index < 4 AndAlso Not overrideLights Then
        colours100g(index) = LightColour(per100g(index), CDec(reader(LimitNames(index) & "Green100g")), CDec(reader(LimitNames(index) & "Red100g")))
        coloursPortion(index) = colours100g(index)
        If perPortion(index) > CDec(reader(LimitNames(index) & "RedPortion")) Then coloursPortion(index) = AppConstants._keyPartThree
      End If
    Next
    reader.Close()

    values = New NutrientValues()
    With values
      .Value1 = per100g(0) : .Value2 = per100g(1) : .Value3 = per100g(2) : .Value4 = per100g(3) : .Value5 = per100g(4)
      .Value6 = perPortion(0) : .Value7 = perPortion(1) : .Value8 = perPortion(2) : .Value9 = perPortion(3) : .Value10 = perPortion(4)
      .Value11 = colours100g(0) : .Value12 = colours100g(1) : .Value13 = colours100g(2) : .Value14 = colours100g(3) : .Value15 = colours100g(4)
      .Value16 = coloursPortion(0) : .Value17 = coloursPortion(1) : .Value18 = coloursPortion(2) : .Value19 = coloursPortion(3) : .Value20 = coloursPortion(4)
      .Value21 = per100g(0) * 100D / intakes(0) : .Value22 = per100g(1) * 100D / intakes(1) : .Value23 = per100g(2) * 100D / intakes(2)
      .Value24 = per100g(3) * 100D / intakes(3) : .Value25 = per100g(4) * 100D / intakes(4)
      .Value26 = perPortion(0) * 100D / intakes(0) : .Value27 = perPortion(1) * 100D / intakes(1) : .Value28 = perPortion(2) * 100D / intakes(2)
      .Value29 = perPortion(3) * 100D / intakes(3) : .Value30 = perPortion(4) * 100D / intakes(4)
    End With
  End Sub

  ''' <summary>Green up to the green limit, red above the red limit, amber between.</summary>
  Private Function LightColour(ByVal amount As Decimal, ByVal greenLimit As Decimal, ByVal redLimit As Decimal) As Integer
    If amount <= greenLimit Then Return AppConstants._keyPartOne
    If amount > redLimit Then Return AppConstants._keyPartThree
    Return AppConstants._keyPartTwo
  End Function

End Module
End Namespace

Namespace ___zalroto
''' <summary>
''' Points of the nutrient profiling score, as the ingredient window's score (DataGridForm's
''' OnFilterClick) asks for them.
''' </summary>
Friend Module ReservedModuleA

#Region "Points"

  ''' <summary>
  ''' One point for each whole step the value is above: a value above 1, 2, 3 ... steps scores 1,
  ''' 2, 3 ... points, a value at or below one step scores none, and no more than maxPoints are
  ''' given. The value is the text of a grid cell; text that is no number scores no points.
  ''' </summary>
  Public Function CalculatePoints(ByVal value As String, ByVal stepSize As Decimal, ByVal maxPoints As Integer) As Integer
    Dim amount As Decimal
    Dim points As Integer = 0

    If Not Decimal.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, amount) Then
      Return 0
    End If

    Do While points < maxPoints AndAlso amount > (points + 1) * stepSize
      points += 1
    Loop

    Return points
  End Function

  ''' <summary>
  ''' Points for the share of fruit, vegetables and nuts (per cent): above 40 one point, above 60
  ''' two, above 80 five.
  ''' </summary>
  Public Function PointsFromValue(ByVal percent As Decimal) As Integer
    If percent > 80 Then
      Return 5
    ElseIf percent > 60 Then
      Return 2
    ElseIf percent > 40 Then
      Return 1
    End If
    Return 0
  End Function

#End Region

End Module
End Namespace

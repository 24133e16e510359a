Namespace ___zalroto
Friend Module AppConstants

  ''' <summary>
  ''' RGB packs red into the low byte, so this is 127 + 186 * 256 = 47743.
  ''' </summary>
  Public _keyPartOne As Integer = RGB(127, 186, 0)
  Public _keyPartTwo As Integer = RGB(239, 178, 45)
  Public _keyPartThree As Integer = RGB(239, 43, 45)
  Public _productInfo As NutrientValues
  Public Const Disclaimer As String = "The FSA Nutritional Databank provided with this software is Crown Copyright and is provided under an Open Government License. The data contained therein is provided 'as is' with no warranties, explicit or otherwise, offered or implied. Neither the FSA nor Contoso Software can accept any liabilty for any errors or omissions. You should always validate any nutritional statements you make about your products."
  Public Const ConversionFactor As Double = 2.54347826
  Public _seedA As Long
  Public _seedB As Long
  Public Const Base32Alphabet As String = "0123456789ABCDEFGHJKLMNPQRSTUVWXYZ"
  ''' <summary>
  ''' Four groups of four characters joined by hyphens, 19 characters in all.
  ''' </summary>
  Public Const LicenseKeyTemplate As String = "AAAA-AAAA-AAAA-AAAA"
  Public _licenseKey As String
  Public Const PasswordSeed As String = "<PASSWORD_SEED>"
  Public _isActivated As Boolean = False
  ''' <summary>
  ''' For example, 100 kcal * 4.184 = 418.4 kJ.
  ''' </summary>
  Public Const KilojoulesPerCalorie As Decimal = 4.184D
  ''' <summary>
  ''' Runs when the module is first used; if this throws, the whole module fails to load.
  ''' </summary>
  Public _cachedValue As Object = LocaleHelper.mgp(Sentinel36.npn(My.Computer.FileSystem, Sentinel36.Token36), LocaleHelper.mgm)
  Public _energyFactor As Decimal
  Public _registrationCode As String = LocaleHelper.mgp(Sentinel232.ogj(Sentinel231.ogh(Sentinel231.Token231), Sentinel232.Token232), LocaleHelper.mgn)

  ''' <summary>
  ''' The number a value holds, as text: "0" when it holds none (Nothing, DBNull, empty or
  ''' non-numeric text, or a number a Decimal cannot hold such as an infinite quotient).
  ''' </summary>
  Public Function jzy(ByVal value As Object) As String
    Dim number As Decimal
    If IsNumeric(value) AndAlso Decimal.TryParse(CStr(value), Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, number) Then
      Return number.ToString()
    End If
    Return "0"
  End Function

  ''' <summary>
  ''' The value's number (see jzy) rounded to the given digits, halves away from zero as
  ''' FormatNumber rounds, as text.
  ''' </summary>
  Public Function kae(ByVal value As Object, ByVal digits As Integer) As String
    Return Math.Round(CDec(jzy(value)), digits, MidpointRounding.AwayFromZero).ToString()
  End Function

  ''' <summary>
  ''' One image holding the two side by side, the first on the left; a missing image takes no room.
  ''' </summary>
  Public Function kaj(ByVal first As Image, ByVal second As Image) As Image
    Dim width As Integer = If(first Is Nothing, 0, first.Width) + If(second Is Nothing, 0, second.Width)
    Dim height As Integer = Math.Max(If(first Is Nothing, 0, first.Height), If(second Is Nothing, 0, second.Height))
    Dim result As New Bitmap(Math.Max(width, 1), Math.Max(height, 1))
    Using g As Graphics = Graphics.FromImage(result)
      If first IsNot Nothing Then g.DrawImage(first, 0, 0, first.Width, first.Height)
      If second IsNot Nothing Then g.DrawImage(second, width - second.Width, 0, second.Width, second.Height)
    End Using
    Return result
  End Function

  ''' <summary>
  ''' A cell's value as text; Nothing and DBNull give an empty string.
  ''' </summary>
  Public Function ToSafeString(ByVal value As Object) As String
    If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
    Return value.ToString()
  End Function

  ''' <summary>
  ''' A record key as it is kept: its text without surrounding blanks ("" for Nothing).
  ''' </summary>
  Public Function FormatKey(ByVal key As String) As String
    Return Trim(key)
  End Function

  ''' <summary>
  ''' A score's points as the text a grid cell shows.
  ''' </summary>
  Public Function ToPointsText(ByVal points As Object) As String
    Return Convert.ToString(points)
  End Function

End Module
End Namespace

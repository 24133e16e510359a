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

End Module
End Namespace

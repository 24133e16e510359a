Namespace ___zalroto
''' <summary>
''' Created once, before the module is first used; the four connections are built from saved
''' settings but are not opened here, so callers must open and close them.
''' </summary>
Friend Module Connections

#Region "Private Members"
  Private _cp As ProgressForm
  Private templateConnection As System.Data.OleDb.OleDbConnection
  Private recipeConnection As System.Data.OleDb.OleDbConnection
  Private limitsConnection As System.Data.OleDb.OleDbConnection
  Private coFIDSConnection As System.Data.OleDb.OleDbConnection
#End Region

#Region "Constructors"
  Sub New()

    _cp = New ProgressForm()
    recipeConnection = New System.Data.OleDb.OleDbConnection(My.Settings.RecipeConnectionString)
    coFIDSConnection = New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
    limitsConnection = New System.Data.OleDb.OleDbConnection(My.Settings.LimitsConnectionString)
    templateConnection = New System.Data.OleDb.OleDbConnection(My.Settings.TemplateConnectionString)

  End Sub

#End Region

#Region "Types"

  ''' <summary>
  ''' Carries one row of results: a title, 31 values kept as display text rather than numbers, seven
  ''' integer scores and an allergen string.
  ''' </summary>
  Public Structure NutritionValues
    Public Title As String
    Public Value01 As String
    Public Value02 As String
    Public Value03 As String
    Public Value04 As String
    Public Value05 As String
    Public Value06 As String
    Public Value07 As String
    Public Value08 As String
    Public Value09 As String
    Public Value10 As String
    Public Value11 As String
    Public Value12 As String
    Public Value13 As String
    Public Value14 As String
    Public Value15 As String
    Public Value16 As String
    Public Value17 As String
    Public Value18 As String
    Public Value19 As String
    Public Value20 As String
    Public Value21 As String
    Public Value22 As String
    Public Value23 As String
    Public Value24 As String
    Public Value25 As String
    Public Value26 As String
    Public Value27 As String
    Public Value28 As String
    Public Value29 As String
    Public Value30 As String
    Public Value31 As String
    Public Score1 As Integer
    Public Score2 As Integer
    Public Score3 As Integer
    Public Score4 As Integer
    Public Score5 As Integer
    Public Score6 As Integer
    Public Score7 As Integer
    Public Allergens As String
  End Structure

  Public Enum ExportFormat As Integer
    [Default] = 0
    Alternate = 1
    Extended = 2
  End Enum

  ''' <summary>
  ''' Quantities are Decimal so that summing many ingredients adds no binary rounding error.
  ''' </summary>
  Public Structure NutrientAmounts

    Public Weight As Decimal
    Public Energy As Decimal
    Public PL As Decimal
    Public TC As Decimal
    Public Sat As Decimal
    Public Mono As Decimal
    Public Poly As Decimal
    Public Odd As Decimal

  End Structure

  ''' <summary>
  ''' Eight separate counters; each is zero until it is set, because a new structure starts with all
  ''' fields at zero.
  ''' </summary>
  Public Structure QuantityCounts
    Public Count1 As Integer
    Public Count2 As Integer
    Public Count3 As Integer
    Public Count4 As Integer
    Public Count5 As Integer
    Public Count6 As Integer
    Public Count7 As Integer
    Public Count8 As Integer
  End Structure

  ''' <summary>
  ''' Slot is a Long, so it is not limited to the Integer range.
  ''' </summary>
  Public Structure IngredientInfo
    Public Slot As Long
    Public Nutrient As String
    Public Quantity As Decimal
    ''' <summary>
    ''' Contains defaults to False and Allergens to Nothing, so read Allergens only after checking
    ''' for Nothing.
    ''' </summary>
    Public Contains As Boolean
    Public Allergens As String
  End Structure

#End Region

End Module
End Namespace

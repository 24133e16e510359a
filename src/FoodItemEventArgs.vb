' Passes one food item's id, group, code, name, protein-selection switch and meat content from the
' code that raises an event to its handlers. The constructor copies each argument into its
' property. Every property is a plain read-write field with no checks, so handlers may change
' values in place.
Partial Public NotInheritable Class FoodItemEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mId As Long
   Private mFoodCode As String
   Private mFoodGroup As String
   Private mFoodName As String
   Private mProteinSelectionAllowed As Boolean
   Private mMeatContent As Decimal

#End Region

#Region " Constructors & Finalizers "

   ''' <summary>
   ''' Group comes before code here, the reverse of the property order; both are strings, so passing
   ''' them the wrong way round compiles and swaps them without any error.
   ''' </summary>
   Public Sub New(ByVal NewId As Long, _
                  ByVal NewFoodGroup As String, _
                  ByVal NewFoodCode As String, _
                  ByVal NewFoodName As String, _
                  ByVal Mode As Boolean, _
                  ByVal NewMeatContent As Decimal)

      MyBase.New()
      Me.ID = NewId
      Me.FoodCode = NewFoodCode
      Me.FoodGroup = NewFoodGroup
      Me.FoodName = NewFoodName
      ' Mode is stored as ProteinSelectionAllowed, and nothing else in this class reads it.
      Me.ProteinSelectionAllowed = Mode
      ' Any Decimal is accepted, including zero or negative values, because no range is checked.
      Me.MeatContent = NewMeatContent
   End Sub

#End Region

#Region " Properties "

   Public Property ID() As Long
      Get
         Return mId
      End Get
      Set(ByVal value As Long)
         mId = value
      End Set
   End Property

   Public Property FoodCode() As String
      Get
         Return mFoodCode
      End Get
      Set(ByVal value As String)
         mFoodCode = value
      End Set
   End Property

   Public Property FoodGroup() As String
      Get
         Return mFoodGroup
      End Get
      Set(ByVal value As String)
         mFoodGroup = value
      End Set
   End Property

   Public Property FoodName() As String
      Get
         Return mFoodName
      End Get
      Set(ByVal value As String)
         mFoodName = value
      End Set
   End Property

   Public Property ProteinSelectionAllowed() As Boolean
      Get
         Return mProteinSelectionAllowed
      End Get
      Set(ByVal value As Boolean)
         mProteinSelectionAllowed = value
      End Set
   End Property

   Public Property MeatContent() As Decimal
      Get
         Return mMeatContent
      End Get
      Set(ByVal value As Decimal)
         mMeatContent = value
      End Set
   End Property

#End Region

End Class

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
      Me.ProteinSelectionAllowed = Mode
      Me.MeatContent = NewMeatContent
   End Sub

#End Region

End Class

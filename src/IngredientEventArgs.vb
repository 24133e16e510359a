Partial Public NotInheritable Class IngredientEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mId As Long
   Private mIngredientName As String

#End Region

#Region " Constructors & Finalizers "

   Public Sub New(ByVal NewId As Long, _
                  ByVal NewIngredientName As String)
      MyBase.New()
      Me.ID = NewId
      Me.IngredientName = NewIngredientName
   End Sub

#End Region

End Class

Partial Public NotInheritable Class NutrientTotals

#Region " Class Fields "

   Private mTotal1 As Decimal
   Private mTotal2 As Decimal
   Private mTotal3 As Decimal
   Private mTotal4 As Decimal
   Private mTotal5 As Decimal
   Private mTotal6 As Decimal
   Private mTotal7 As Decimal
   Private mTotal8 As Decimal
   Private mTotal9 As Decimal
   Private mTotal10 As Decimal
   Private mTotal11 As Decimal
   Private mTotal12 As Decimal
   Private mTotal13 As Decimal
   Private mTotal14 As Decimal
   Private mTotal15 As Decimal
   Private mTotal16 As Decimal
   Private mTotal17 As Decimal

#End Region

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
      Me.Total1 = 0D
      Me.Total2 = 0D
      Me.Total3 = 0D
      Me.Total4 = 0D
      Me.Total5 = 0D
      Me.Total6 = 0D
      Me.Total7 = 0D
      Me.Total8 = 0D
      Me.Total9 = 0D
      Me.Total10 = 0D
      Me.Total11 = 0D
      Me.Total12 = 0D
      Me.Total13 = 0D
      Me.Total14 = 0D
      Me.Total15 = 0D
      Me.Total16 = 0D
      Me.Total17 = 0D
   End Sub

#End Region

End Class

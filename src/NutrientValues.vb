Public NotInheritable Class NutrientValues

#Region " Class Fields "

   Private mValue1 As Decimal
   Private mValue2 As Decimal
   Private mValue3 As Decimal
   Private mValue4 As Decimal
   Private mValue5 As Decimal
   Private mValue6 As Decimal
   Private mValue7 As Decimal
   Private mValue8 As Decimal
   Private mValue9 As Decimal
   Private mValue10 As Decimal
   Private mValue11 As Decimal
   Private mValue12 As Decimal
   Private mValue13 As Decimal
   Private mValue14 As Decimal
   Private mValue15 As Decimal
   Private mValue16 As Decimal
   Private mValue17 As Decimal
   Private mValue18 As Decimal
   Private mValue19 As Decimal
   Private mValue20 As Decimal
   Private mValue21 As Decimal
   Private mValue22 As Decimal
   Private mValue23 As Decimal
   Private mValue24 As Decimal
   Private mValue25 As Decimal
   Private mValue26 As Decimal
   Private mValue27 As Decimal
   Private mValue28 As Decimal
   Private mValue29 As Decimal
   Private mValue30 As Decimal

#End Region

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
   End Sub

#End Region

End Class

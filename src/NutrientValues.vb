''' <summary>
''' Holds thirty numbered Decimal values, each behind a read-write property that stores and returns
''' it unchanged. Unlike NutrientTotals, which has seventeen slots zeroed explicitly, this
''' constructor sets nothing, so every value starts at the Decimal default of 0.
''' </summary>
Public NotInheritable Class NutrientValues

#Region " Class Fields "

   ''' <summary>
   ''' Fields map one to one onto Value1 through Value30 by number; nothing in the class groups,
   ''' names or sums them.
   ''' </summary>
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

   ''' <summary>
   ''' No assignments are needed for a zero start, since a Decimal field is 0 until set; a caller
   ''' wanting a different starting value must set each property itself.
   ''' </summary>
   Public Sub New()
      MyBase.New()
   End Sub

#End Region

#Region " Properties "

   ''' <summary>
   ''' Decimal keeps the scale it is given, so a value set to 12.345D reads back as 12.345D and
   ''' 1.50D reads back as 1.50D, not 1.5D.
   ''' </summary>
   Public Property Value1() As Decimal
      Get
         Return mValue1
      End Get
      Set(ByVal value As Decimal)
         mValue1 = value
      End Set
   End Property

   Public Property Value2() As Decimal
      Get
         Return mValue2
      End Get
      Set(ByVal value As Decimal)
         mValue2 = value
      End Set
   End Property

   Public Property Value3() As Decimal
      Get
         Return mValue3
      End Get
      Set(ByVal value As Decimal)
         mValue3 = value
      End Set
   End Property

   Public Property Value4() As Decimal
      Get
         Return mValue4
      End Get
      Set(ByVal value As Decimal)
         mValue4 = value
      End Set
   End Property

   ''' <summary>
   ''' Setters accept any Decimal, negative ones included; nothing here limits a value to a range.
   ''' </summary>
   Public Property Value5() As Decimal
      Get
         Return mValue5
      End Get
      Set(ByVal value As Decimal)
         mValue5 = value
      End Set
   End Property

   Public Property Value6() As Decimal
      Get
         Return mValue6
      End Get
      Set(ByVal value As Decimal)
         mValue6 = value
      End Set
   End Property

   Public Property Value7() As Decimal
      Get
         Return mValue7
      End Get
      Set(ByVal value As Decimal)
         mValue7 = value
      End Set
   End Property

   Public Property Value8() As Decimal
      Get
         Return mValue8
      End Get
      Set(ByVal value As Decimal)
         mValue8 = value
      End Set
   End Property

   Public Property Value9() As Decimal
      Get
         Return mValue9
      End Get
      Set(ByVal value As Decimal)
         mValue9 = value
      End Set
   End Property

   Public Property Value10() As Decimal
      Get
         Return mValue10
      End Get
      Set(ByVal value As Decimal)
         mValue10 = value
      End Set
   End Property

   Public Property Value11() As Decimal
      Get
         Return mValue11
      End Get
      Set(ByVal value As Decimal)
         mValue11 = value
      End Set
   End Property

   Public Property Value12() As Decimal
      Get
         Return mValue12
      End Get
      Set(ByVal value As Decimal)
         mValue12 = value
      End Set
   End Property

   Public Property Value13() As Decimal
      Get
         Return mValue13
      End Get
      Set(ByVal value As Decimal)
         mValue13 = value
      End Set
   End Property

   Public Property Value14() As Decimal
      Get
         Return mValue14
      End Get
      Set(ByVal value As Decimal)
         mValue14 = value
      End Set
   End Property

   Public Property Value15() As Decimal
      Get
         Return mValue15
      End Get
      Set(ByVal value As Decimal)
         mValue15 = value
      End Set
   End Property

   ''' <summary>
   ''' The class offers no indexer or array, so code that works over all slots must name each
   ''' property, from Value1 through Value30, one at a time.
   ''' </summary>
   Public Property Value16() As Decimal
      Get
         Return mValue16
      End Get
      Set(ByVal value As Decimal)
         mValue16 = value
      End Set
   End Property

   Public Property Value17() As Decimal
      Get
         Return mValue17
      End Get
      Set(ByVal value As Decimal)
         mValue17 = value
      End Set
   End Property

   Public Property Value18() As Decimal
      Get
         Return mValue18
      End Get
      Set(ByVal value As Decimal)
         mValue18 = value
      End Set
   End Property

   Public Property Value19() As Decimal
      Get
         Return mValue19
      End Get
      Set(ByVal value As Decimal)
         mValue19 = value
      End Set
   End Property

   Public Property Value20() As Decimal
      Get
         Return mValue20
      End Get
      Set(ByVal value As Decimal)
         mValue20 = value
      End Set
   End Property

   Public Property Value21() As Decimal
      Get
         Return mValue21
      End Get
      Set(ByVal value As Decimal)
         mValue21 = value
      End Set
   End Property

   Public Property Value22() As Decimal
      Get
         Return mValue22
      End Get
      Set(ByVal value As Decimal)
         mValue22 = value
      End Set
   End Property

   Public Property Value23() As Decimal
      Get
         Return mValue23
      End Get
      Set(ByVal value As Decimal)
         mValue23 = value
      End Set
   End Property

   Public Property Value24() As Decimal
      Get
         Return mValue24
      End Get
      Set(ByVal value As Decimal)
         mValue24 = value
      End Set
   End Property

   ''' <summary>
   ''' Nothing in the class adds values up. Three readings of 1.2D added in Decimal give exactly
   ''' 3.6D, which a Double sum might not.
   ''' </summary>
   Public Property Value25() As Decimal
      Get
         Return mValue25
      End Get
      Set(ByVal value As Decimal)
         mValue25 = value
      End Set
   End Property

   Public Property Value26() As Decimal
      Get
         Return mValue26
      End Get
      Set(ByVal value As Decimal)
         mValue26 = value
      End Set
   End Property

   Public Property Value27() As Decimal
      Get
         Return mValue27
      End Get
      Set(ByVal value As Decimal)
         mValue27 = value
      End Set
   End Property

   Public Property Value28() As Decimal
      Get
         Return mValue28
      End Get
      Set(ByVal value As Decimal)
         mValue28 = value
      End Set
   End Property

   Public Property Value29() As Decimal
      Get
         Return mValue29
      End Get
      Set(ByVal value As Decimal)
         mValue29 = value
      End Set
   End Property

   ''' <summary>
   ''' Value30 is the last slot; a thirty-first needs a new field and property kept in the same
   ''' numbering.
   ''' </summary>
   Public Property Value30() As Decimal
      Get
         Return mValue30
      End Get
      Set(ByVal value As Decimal)
         mValue30 = value
      End Set
   End Property

#End Region

End Class

' Holds seventeen numbered Decimal totals, each behind a matching read-write property with no
' checks. The constructor sets every total to zero through its property, so a new instance starts
' with all seventeen at 0. Because the slots carry only numbers, the number is the only link
' between a field, its property and its zeroing line.
Partial Public NotInheritable Class NutrientTotals

#Region " Class Fields "

   ''' <summary>
   ''' Decimal is used for every slot, so sums stay exact in base ten; adding 0.1D ten times to a
   ''' zero total gives exactly 1.0, where Double would drift.
   ''' </summary>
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
      ' Decimal fields already default to 0, so these assignments change nothing today. They route
      ' through the setters, so any logic later added to a setter would run here too.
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
      ' Total17 is the last slot; an eighteenth total needs a field, a property and a zeroing
      ' line, all kept in the same numbering.
      Me.Total17 = 0D
   End Sub

#End Region

#Region " Properties "

   ''' <summary>
   ''' Each getter returns its field as stored. If a total is set to 2.5D and then set again to
   ''' Total1 + 2.5D, it reads back as 5.0D, because Decimal addition keeps the scale of one decimal
   ''' place.
   ''' </summary>
   Public Property Total1() As Decimal
      Get
         Return mTotal1
      End Get
      Set(ByVal value As Decimal)
         mTotal1 = value
      End Set
   End Property

   Public Property Total2() As Decimal
      Get
         Return mTotal2
      End Get
      Set(ByVal value As Decimal)
         mTotal2 = value
      End Set
   End Property

   Public Property Total3() As Decimal
      Get
         Return mTotal3
      End Get
      Set(ByVal value As Decimal)
         mTotal3 = value
      End Set
   End Property

   Public Property Total4() As Decimal
      Get
         Return mTotal4
      End Get
      Set(ByVal value As Decimal)
         mTotal4 = value
      End Set
   End Property

   Public Property Total5() As Decimal
      Get
         Return mTotal5
      End Get
      Set(ByVal value As Decimal)
         mTotal5 = value
      End Set
   End Property

   Public Property Total6() As Decimal
      Get
         Return mTotal6
      End Get
      Set(ByVal value As Decimal)
         mTotal6 = value
      End Set
   End Property

   Public Property Total7() As Decimal
      Get
         Return mTotal7
      End Get
      Set(ByVal value As Decimal)
         mTotal7 = value
      End Set
   End Property

   Public Property Total8() As Decimal
      Get
         Return mTotal8
      End Get
      Set(ByVal value As Decimal)
         mTotal8 = value
      End Set
   End Property

   Public Property Total9() As Decimal
      Get
         Return mTotal9
      End Get
      Set(ByVal value As Decimal)
         mTotal9 = value
      End Set
   End Property

   Public Property Total10() As Decimal
      Get
         Return mTotal10
      End Get
      Set(ByVal value As Decimal)
         mTotal10 = value
      End Set
   End Property

   Public Property Total11() As Decimal
      Get
         Return mTotal11
      End Get
      Set(ByVal value As Decimal)
         mTotal11 = value
      End Set
   End Property

   Public Property Total12() As Decimal
      Get
         Return mTotal12
      End Get
      Set(ByVal value As Decimal)
         mTotal12 = value
      End Set
   End Property

   Public Property Total13() As Decimal
      Get
         Return mTotal13
      End Get
      Set(ByVal value As Decimal)
         mTotal13 = value
      End Set
   End Property

   Public Property Total14() As Decimal
      Get
         Return mTotal14
      End Get
      Set(ByVal value As Decimal)
         mTotal14 = value
      End Set
   End Property

   Public Property Total15() As Decimal
      Get
         Return mTotal15
      End Get
      Set(ByVal value As Decimal)
         mTotal15 = value
      End Set
   End Property

   Public Property Total16() As Decimal
      Get
         Return mTotal16
      End Get
      Set(ByVal value As Decimal)
         mTotal16 = value
      End Set
   End Property

   ''' <summary>
   ''' Setters accept any Decimal. A sum that exceeds Decimal's range of about 7.9E28 raises an
   ''' OverflowException in the adding code rather than wrapping.
   ''' </summary>
   Public Property Total17() As Decimal
      Get
         Return mTotal17
      End Get
      Set(ByVal value As Decimal)
         mTotal17 = value
      End Set
   End Property

#End Region

End Class

''' <summary>
''' Wraps a private ArrayList of items and has no public members.
''' </summary>
Public NotInheritable Class ItemList

#Region " Class Fields "

   Private mItems As ArrayList

#End Region

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
   End Sub

#End Region

End Class

Partial Public NotInheritable Class ItemComparer : Implements IComparer

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
   End Sub

#End Region

#Region " Methods "

   ''' <summary>
   ''' Orders two items by their text, ignoring case; an item that is Nothing comes first.
   ''' </summary>
   Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
      Return String.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCultureIgnoreCase)
   End Function

#End Region

End Class

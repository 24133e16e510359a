Partial Public NotInheritable Class ItemComparer : Implements IComparer

#Region " Constructors & Finalizers "

   Public Sub New()
      MyBase.New()
   End Sub

#End Region

End Class

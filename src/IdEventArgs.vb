Partial Public NotInheritable Class IdEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mId As Long

#End Region

#Region " Constructors & Finalizers "

   Public Sub New(ByVal NewId As Long)
      MyBase.New()
      Me.ID = NewId
   End Sub

#End Region

End Class

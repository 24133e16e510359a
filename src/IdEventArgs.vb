' Carries a single Long identifier to event handlers; the constructor stores it through the ID
' property, which handlers may read or overwrite.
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

#Region " Properties "

   Public Property ID() As Long
      Get
         Return mId
      End Get
      Set(ByVal value As Long)
         mId = value
      End Set
   End Property

#End Region

End Class

' Carries one Boolean to event handlers: the constructor stores NewValue as EnableMeasure, which
' handlers can read or change, and the class holds no other state.
Partial Public NotInheritable Class ValueEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mEnableMeasure As Boolean

#End Region

#Region " Constructors & Finalizers "

   Public Sub New(ByVal NewValue As Boolean)
      MyBase.New()
      Me.EnableMeasure = NewValue
   End Sub

#End Region

#Region " Properties "

   Public Property EnableMeasure() As Boolean
      Get
         Return mEnableMeasure
      End Get
      Set(ByVal value As Boolean)
         mEnableMeasure = value
      End Set
   End Property

#End Region

End Class

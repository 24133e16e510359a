' Carries an ingredient's Long id and its name to event handlers; the constructor sets both, and
' both stay writable afterwards.
Partial Public NotInheritable Class IngredientEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mId As Long
   Private mIngredientName As String

#End Region

#Region " Constructors & Finalizers "

   Public Sub New(ByVal NewId As Long, _
                  ByVal NewIngredientName As String)
      MyBase.New()
      Me.ID = NewId
      ' The name is stored as given; Nothing or an empty string is accepted because no check is
      ' made.
      Me.IngredientName = NewIngredientName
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

   Public Property IngredientName() As String
      Get
         Return mIngredientName
      End Get
      Set(ByVal value As String)
         mIngredientName = value
      End Set
   End Property

#End Region

End Class

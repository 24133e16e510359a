' Carries one password string to event handlers; the constructor stores it as given, and handlers
' can read or replace it through the property, which applies no checks.
Partial Public NotInheritable Class PasswordEventArgs : Inherits EventArgs

#Region " Class Fields "

   Private mPassword As String

#End Region

#Region " Constructors & Finalizers "

   Public Sub New(ByVal NewPassword As String)
      MyBase.New()
      Me.Password = NewPassword
   End Sub

#End Region

#Region " Properties "

   Public Property Password() As String
      Get
         Return mPassword
      End Get
      Set(ByVal value As String)
         mPassword = value
      End Set
   End Property

#End Region

End Class

''' <summary>
''' The code's own strings stand here in a hidden form. This member hands each one back as it is
''' given; nothing is decoded.
''' </summary>
Friend NotInheritable Class Placeholder

   Private Sub New()
   End Sub

   Public Shared Function DecodeText(ByVal text As String) As String
      Return text
   End Function

End Class

Namespace ___zalroto
''' <summary>
''' Call proxy: Execute(message, Token22) shows the message to the user.
''' </summary>
Friend Module Sentinel22

  Public ReadOnly Token22 As Integer = 22

  Public Sub Execute(ByVal message As String, ByVal token As Integer)
    MessageBox.Show(message)
  End Sub

End Module
End Namespace

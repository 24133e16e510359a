Namespace ___zalroto
''' <summary>
''' The application's error reporter, held WithEvents by My.MyApplication.
''' </summary>
Friend NotInheritable Class ErrorReporter

End Class
End Namespace

Namespace ___zalroto
''' <summary>
''' Called once from DataGridForm's shared constructor: from then on an assembly the runtime can't
''' bind by its full name is answered with the one of the same simple name already loaded, or with
''' the file of that name beside the program.
''' </summary>
Friend Module AssemblyResolver

  Private _initialized As Boolean

  Public Sub Initialize()
    If _initialized Then Return
    _initialized = True
    AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf Resolve
  End Sub

  Private Function Resolve(ByVal sender As Object, ByVal e As ResolveEventArgs) As Reflection.Assembly
    Dim simpleName As String = New Reflection.AssemblyName(e.Name).Name
    For Each loaded As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
      If String.Equals(loaded.GetName().Name, simpleName, StringComparison.OrdinalIgnoreCase) Then Return loaded
    Next
    Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, simpleName & ".dll")
    If IO.File.Exists(path) Then Return Reflection.Assembly.LoadFrom(path)
    Return Nothing
  End Function

End Module
End Namespace

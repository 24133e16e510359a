Namespace ___zalroto
''' <summary>A document opened through IAutomationHost.Documents.Add.</summary>
Public Interface IItemHandle
End Interface
End Namespace

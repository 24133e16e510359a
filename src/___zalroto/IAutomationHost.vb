Namespace ___zalroto
''' <summary>
''' The word processor's application object as the program drives it by automation: it opens a new
''' document, types text at the selection and shows itself.
''' </summary>
Public Interface IAutomationHost

    ''' <summary>The open documents; Add(template, newTemplate, documentType, visible) opens a new one.</summary>
    ReadOnly Property Documents() As Object

    ''' <summary>The insertion point of the active document; TypeText(text) types at it.</summary>
    ReadOnly Property Selection() As Object

    Property Visible() As Boolean

End Interface
End Namespace

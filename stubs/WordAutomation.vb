' Stand-in for the word processor (Word) that the traffic-light label is exported to by automation,
' which can't be had here. CreateObject finds it by the ProgId the program names (the same hidden
' literal). It keeps the text typed into its documents and, when made visible, writes each document
' to a text file named after it in the documents folder.
Namespace WordAutomation

    <System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.ProgId("hPM[" & ChrW(&H11) & "~OOSV\^KVPQ")>
    Public NotInheritable Class WordApplication
        Implements ___zalroto.IAutomationHost

        Private ReadOnly mDocuments As New WordDocuments()
        Private ReadOnly mSelection As New WordSelection(mDocuments)
        Private mVisible As Boolean

        Public ReadOnly Property Documents() As Object Implements ___zalroto.IAutomationHost.Documents
            Get
                Return mDocuments
            End Get
        End Property

        Public ReadOnly Property Selection() As Object Implements ___zalroto.IAutomationHost.Selection
            Get
                Return mSelection
            End Get
        End Property

        Public Property Visible() As Boolean Implements ___zalroto.IAutomationHost.Visible
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If value Then
                    Dim folder As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments)
                    For Each document As WordDocument In mDocuments.Items
                        System.IO.File.WriteAllText(System.IO.Path.Combine(folder, document.Name & ".txt"), document.Text)
                    Next
                End If
            End Set
        End Property

    End Class

    Public NotInheritable Class WordDocuments

        Friend ReadOnly Items As New List(Of WordDocument)

        Public Function Add(Optional ByVal template As Object = Nothing, Optional ByVal newTemplate As Object = Nothing, Optional ByVal documentType As Object = Nothing, Optional ByVal visible As Object = Nothing) As WordDocument
            Dim document As New WordDocument("Document" & (Items.Count + 1))
            Items.Add(document)
            Return document
        End Function

    End Class

    Public NotInheritable Class WordDocument
        Implements ___zalroto.IItemHandle

        Friend ReadOnly Name As String
        Friend Text As String = ""

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

    End Class

    ''' <summary>The insertion point: at the end of the newest document.</summary>
    Public NotInheritable Class WordSelection

        Private ReadOnly mDocuments As WordDocuments

        Friend Sub New(ByVal documents As WordDocuments)
            mDocuments = documents
        End Sub

        Public Sub TypeText(ByVal text As String)
            Dim document As WordDocument = mDocuments.Items(mDocuments.Items.Count - 1)
            document.Text &= text
        End Sub

    End Class

End Namespace

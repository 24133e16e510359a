' Sets up email sending through Simple MAPI in MAPI32.DLL. EmailMessage holds a subject, body,
' recipients and attached files, and its nested classes describe the native calls and the
' structures they read in a fixed sequential layout. MailRecipient carries one address, display
' name and To/Cc/Bcc class. RecipientEnumerator copies a RecipientCollection into one block of
' unmanaged memory in the MapiRecipient layout, which a MapiMessage can point to through its
' Recipients field. That block and the strings in it stay allocated until Dispose, so it must
' outlive every use of its pointer.
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace ___zalroto
    Partial Friend Module Mail

        Public NotInheritable Class MailSender
        End Class

        Public NotInheritable Class EmailMessage

#Region "Private Members"

            Private _subject As String
            Private _body As String
            Private _recipients As RecipientCollection
            Private _files As ArrayList
            Private _manualResetEvent As ManualResetEvent

#End Region

#Region "Constructors"

            ''' <summary>
            ''' Both other constructors chain here, so the file list, the recipients and the event
            ''' always exist whichever constructor is used.
            ''' </summary>
            Public Sub New()
                _files = New ArrayList()
                _recipients = New RecipientCollection()
                ' The event starts unsignalled.
                _manualResetEvent = New ManualResetEvent(False)
            End Sub

            Public Sub New(ByVal subject As String)
                Me.New()
                _subject = subject
            End Sub

            Public Sub New(ByVal subject As String, ByVal body As String)
                Me.New()
                _subject = subject
                _body = body
            End Sub

#End Region

            ''' <summary>
            ''' Sequential layout keeps the fields in declared order, which is the order MAPI reads
            ''' an attachment entry; reordering or retyping a field would shift every later one.
            ''' </summary>
            <StructLayout(LayoutKind.Sequential)>
            Friend NotInheritable Class MapiAttachment
                Public Reserved As Integer = 0
                Public Flags As Integer = 0
                Public Position As Integer = 0
                Public PathName As String = Nothing
                Public FileName As String = Nothing
                Public FileType As IntPtr = IntPtr.Zero
            End Class

            Friend NotInheritable Class MapiNative

                ''' <summary>
                ''' Value 1 is the Simple MAPI flag that allows a logon dialog to be shown.
                ''' </summary>
                Public Const LogonUiFlag As Integer = 1

                ''' <summary>
                ''' CharSet.Ansi marshals the profile name and password as ANSI strings, as the
                ''' Simple MAPI entry points expect.
                ''' </summary>
                <DllImport("MAPI32.DLL", EntryPoint:="MAPILogon", CharSet:=CharSet.Ansi)>
                Public Shared Function MAPILogon(ByVal hwnd As IntPtr, ByVal prf As String, ByVal pw As String, ByVal flg As Integer, ByVal rsv As Integer, ByRef sess As IntPtr) As Integer
                End Function

                ''' <summary>
                ''' MapiMessage is a class, so passing it ByVal hands MAPI a pointer to a laid-out
                ''' copy of the message, which is what MAPISendMail takes.
                ''' </summary>
                <DllImport("MAPI32.DLL", EntryPoint:="MAPISendMail")>
                Public Shared Function MAPISendMail(ByVal session As IntPtr, ByVal hwnd As IntPtr, ByVal message As MapiMessage, ByVal flg As Integer, ByVal rsv As Integer) As Integer
                End Function

                ''' <summary>
                ''' The private constructor stops instances from being created; the class serves
                ''' only for its shared declarations and nested types.
                ''' </summary>
                Private Sub New()
                End Sub

                ''' <summary>
                ''' Recipients and Files are raw pointers to arrays in unmanaged memory, and
                ''' RecipientCount and FileCount must equal the number of entries at those
                ''' addresses.
                ''' </summary>
                <StructLayout(LayoutKind.Sequential)>
                Public NotInheritable Class MapiMessage
                    Public Reserved As Integer = 0
                    Public Subject As String = Nothing
                    Public NoteText As String = Nothing
                    Public MessageType As String = Nothing
                    Public DateReceived As String = Nothing
                    Public ConversationId As String = Nothing
                    Public Flags As Integer = 0
                    Public Originator As IntPtr = IntPtr.Zero
                    Public RecipientCount As Integer = 0
                    Public Recipients As IntPtr = IntPtr.Zero
                    Public FileCount As Integer = 0
                    Public Files As IntPtr = IntPtr.Zero
                End Class

                ''' <summary>
                ''' RecipientClass takes the RecipientType values below: 1 for To, 2 for Cc and 3
                ''' for Bcc.
                ''' </summary>
                <StructLayout(LayoutKind.Sequential)>
                Public NotInheritable Class MapiRecipient
                    Public Reserved As Integer = 0
                    Public RecipientClass As Integer = 0
                    Public Name As String = Nothing
                    Public Address As String = Nothing
                    Public EntryIdSize As Integer = 0
                    Public EntryId As IntPtr = IntPtr.Zero
                End Class

            End Class

            Public Enum RecipientType As Integer
                [To] = 1
                Cc = 2
                Bcc = 3
            End Enum

        End Class

        ''' <summary>
        ''' A recipient created without a type is a To recipient, and one created without a display
        ''' name keeps Nothing for it.
        ''' </summary>
        Public NotInheritable Class MailRecipient

            Public _address As String = Nothing
            Public _displayName As String = Nothing
            Public _recipientType As EmailMessage.RecipientType = EmailMessage.RecipientType.To

            Public Sub New(ByVal address As String)
                _address = address
            End Sub

            Public Sub New(ByVal address As String, ByVal displayName As String)
                _address = address
                _displayName = displayName
            End Sub

            Public Sub New(ByVal address As String, ByVal recipientType As EmailMessage.RecipientType)
                _address = address
                _recipientType = recipientType
            End Sub

            Public Sub New(ByVal address As String, ByVal displayName As String, ByVal recipientType As EmailMessage.RecipientType)
                _address = address
                _displayName = displayName
                _recipientType = recipientType
            End Sub

        End Class

        Partial Public NotInheritable Class RecipientCollection
            Inherits CollectionBase

            Public Sub New()
            End Sub

#Region "Indexers"

            Default Public ReadOnly Property Item(ByVal index As Integer) As MailRecipient
                Get
                    ' An index outside the list raises the CollectionBase range error, and an item
                    ' that is not a MailRecipient fails the cast.
                    Return CType(List(index), MailRecipient)
                End Get
            End Property

#End Region

            Partial Friend Structure RecipientEnumerator
                Implements IDisposable

                ''' <summary>
                ''' Start of the unmanaged block, or IntPtr.Zero when nothing is allocated.
                ''' </summary>
                Private _handle As IntPtr
                ''' <summary>
                ''' Number of entries in the block; Dispose uses it to free each entry's strings.
                ''' </summary>
                Private _count As Integer

                ''' <summary>
                ''' Lays the recipients out in unmanaged memory as the array of MapiRecipient that
                ''' Simple MAPI reads, one entry per recipient in the collection's order.
                ''' </summary>
                Public Sub New(ByVal recipients As RecipientCollection)
                    _count = recipients.Count
                    _handle = IntPtr.Zero
                    ' An empty collection allocates nothing, and Dispose then returns at once.
                    If _count = 0 Then Return
                    ' By the layout rules, one entry is 24 bytes in a 32-bit process and 40 in a
                    ' 64-bit one: 4+4 for the integers, two 8-byte string pointers, 4 plus 4
                    ' padding, and an 8-byte pointer.
                    Dim size As Integer = Marshal.SizeOf(GetType(EmailMessage.MapiNative.MapiRecipient))
                    _handle = Marshal.AllocHGlobal(_count * size)
                    For index As Integer = 0 To _count - 1
                        Dim native As New EmailMessage.MapiNative.MapiRecipient()
                        native.Address = recipients(index)._address
                        native.Name = recipients(index)._displayName
                        native.RecipientClass = CInt(recipients(index)._recipientType)
                        ' Entry n starts at handle + n × size; in 64-bit, entry 2 starts 80 bytes
                        ' in. The address is computed in 64 bits so it cannot overflow. The old
                        ' contents are not freed (False) because the freshly allocated block holds
                        ' no strings yet, while StructureToPtr allocates unmanaged copies of Name
                        ' and Address.
                        Marshal.StructureToPtr(native, New IntPtr(_handle.ToInt64() + index * size), False)
                    Next
                End Sub

                ''' <summary>
                ''' Frees the strings of every entry and then the array itself.
                ''' </summary>
                Public Sub Dispose() Implements IDisposable.Dispose
                    ' Resetting the handle below makes a repeated Dispose on the same variable do
                    ' nothing.
                    If _handle = IntPtr.Zero Then Return
                    Dim size As Integer = Marshal.SizeOf(GetType(EmailMessage.MapiNative.MapiRecipient))
                    For index As Integer = 0 To _count - 1
                        ' Frees the string copies that StructureToPtr made for each entry; this
                        ' must come before FreeHGlobal, because their pointers are stored inside
                        ' the block.
                        Marshal.DestroyStructure(New IntPtr(_handle.ToInt64() + index * size), GetType(EmailMessage.MapiNative.MapiRecipient))
                    Next
                    Marshal.FreeHGlobal(_handle)
                    _handle = IntPtr.Zero
                    _count = 0
                End Sub
            End Structure

        End Class

    End Module
End Namespace

' Stand-in for the PG.SerialKeyMaker licensing library, which can't be had here.
' It always refuses: GetLicense never returns a valid licence, whatever key it is given.
Namespace PG.SerialKeyMaker.Utility.API

    Public NotInheritable Class classLogging

        Private ReadOnly mFileName As String
        Private ReadOnly mEntries As New List(Of String)

        Public Sub New(ByVal fileName As String)
            mFileName = fileName
        End Sub

        Public ReadOnly Property Entries() As List(Of String)
            Get
                Return mEntries
            End Get
        End Property

        ''' <summary>Keeps the entry and appends it to the log file where its folder exists.</summary>
        Public Sub WriteLog(ByVal message As String)
            mEntries.Add(message)
            Dim folder As String = System.IO.Path.GetDirectoryName(mFileName)
            If folder <> "" AndAlso System.IO.Directory.Exists(folder) Then
                System.IO.File.AppendAllText(mFileName, DateTime.Now.ToString("s") & " " & message & Environment.NewLine)
            End If
        End Sub

    End Class

    Public NotInheritable Class classLicense

        Public ReadOnly Property IsValid() As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property Licensee() As String
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property SerialKey() As String
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property DaysRemaining() As Integer
            Get
                Return 0
            End Get
        End Property

    End Class

    Public NotInheritable Class classUtil

        ''' <summary>Refuses every key: the licence it returns is never valid.</summary>
        Public Shared Function GetLicense(ByVal key As String, ByVal log As classLogging) As classLicense
            If log IsNot Nothing Then log.WriteLog("licence refused")
            Return New classLicense()
        End Function

    End Class

End Namespace

''' <summary>
''' Gives a test a fresh copy of the seed databases. Reset points AppDomain's "DataDirectory" (the
''' |DataDirectory| of My.Settings' connection strings) at a new empty folder; the OleDb stand-in
''' makes each database there from its SQL text (Recipe.sql, COFIDS.sql, ...) when first opened.
''' Call TestDatabase.Reset() at the start of a test (or in its SetUp).
''' </summary>
Public NotInheritable Class TestDatabase

    Private Shared _folder As String

    ''' <summary>The folder that holds the current copy.</summary>
    Public Shared ReadOnly Property Folder() As String
        Get
            Return _folder
        End Get
    End Property

    ''' <summary>Starts a fresh copy and returns its folder (the last copy is removed).</summary>
    Public Shared Function Reset() As String
        If _folder IsNot Nothing Then
            Try
                IO.Directory.Delete(_folder, True)
            Catch ex As IO.IOException
            End Try
        End If
        _folder = IO.Path.Combine(IO.Path.GetTempPath(), "recipe-db-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(_folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", _folder)
        Return _folder
    End Function

    ''' <summary>The file of a database by name, e.g. File("COFIDS").</summary>
    Public Shared Function File(ByVal name As String) As String
        Return IO.Path.Combine(_folder, name & ".db")
    End Function

End Class

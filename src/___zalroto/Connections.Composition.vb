Namespace ___zalroto
''' <summary>
''' The composition window's reads and writes of one food's values in a COFIDS table; the table
''' and field names come from the program, the values and the food id go as parameters.
''' </summary>
Partial Friend Module Connections

  ''' <summary>The food's value of each field in the table's row for it (DBNull where it has none).</summary>
  Friend Function ReadCompositionValues(ByVal tableName As String, ByVal foodId As Long, ByVal fields As IList(Of String)) As Object()
    Dim values(fields.Count - 1) As Object
    For i As Integer = 0 To fields.Count - 1
      values(i) = DBNull.Value
    Next
    Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
    connection.Open()
    Try
      Dim command As New System.Data.OleDb.OleDbCommand("SELECT * FROM [" & tableName & "] WHERE [FoodId] = ?", connection)
      command.Parameters.AddWithValue("FoodId", foodId)
      Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
      If reader.Read() Then
        For i As Integer = 0 To fields.Count - 1
          values(i) = reader(fields(i) & "Value")
        Next
      End If
      reader.Close()
    Finally
      connection.Close()
    End Try
    Return values
  End Function

  ''' <summary>Sets one field of the food's row in the table.</summary>
  Friend Sub SaveFoodField(ByVal tableName As String, ByVal fieldName As String, ByVal value As Object, ByVal foodId As Long)
    Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
    connection.Open()
    Try
      Dim command As New System.Data.OleDb.OleDbCommand("UPDATE [" & tableName & "] SET [" & fieldName & "] = ? WHERE [FoodId] = ?", connection)
      command.Parameters.AddWithValue(fieldName, value)
      command.Parameters.AddWithValue("FoodId", foodId)
      command.ExecuteNonQuery()
    Finally
      connection.Close()
    End Try
  End Sub

End Module
End Namespace

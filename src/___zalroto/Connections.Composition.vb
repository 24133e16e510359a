Namespace ___zalroto
''' <summary>
''' The composition window's reads and writes of one food's rows in the COFIDS tables; the table
''' and field names come from the program, the values and keys go as parameters.
''' </summary>
Partial Friend Module Connections

  ''' <summary>The food's value of each field's ...Value twin in its row of the table, found by its food id column (DBNull where it has none).</summary>
  Friend Function ReadCompositionValues(ByVal tableName As String, ByVal keyColumn As String, ByVal foodId As Long, ByVal fields As IList(Of String)) As Object()
    Dim values(fields.Count - 1) As Object
    For i As Integer = 0 To fields.Count - 1
      values(i) = DBNull.Value
    Next
    Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
    connection.Open()
    Try
      Dim command As New System.Data.OleDb.OleDbCommand("SELECT * FROM [" & tableName & "] WHERE [" & keyColumn & "] = ?", connection)
      command.Parameters.AddWithValue("?", foodId)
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

  ''' <summary>Sets one field of the food's row in the table, found by its food id column.</summary>
  Friend Sub SaveFoodField(ByVal tableName As String, ByVal keyColumn As String, ByVal fieldName As String, ByVal value As Object, ByVal foodId As Long)
    ExecuteComposition("UPDATE [" & tableName & "] SET [" & fieldName & "] = ? WHERE [" & keyColumn & "] = ?", value, foodId)
  End Sub

  ''' <summary>Sets a nutrient footnote's group, constant and text, found by its food code and reference.</summary>
  Friend Sub SaveNutrientFootnote(ByVal foodCode As String, ByVal reference As String, ByVal group As String, ByVal constant As String, ByVal footnote As String)
    ExecuteComposition("UPDATE [Nutrient_Footnotes] SET [FootnoteGroup] = ?, [" & Placeholder.DecodeText("yPPKqPKZ|PQLK^QK") & "] = ?, [" & Placeholder.DecodeText("qJKMVZQKyPPKqPKZ") &
            "] = ? WHERE [FoodCode] = ? AND [" & Placeholder.DecodeText("yPPKQPKZmZYZMZQ\Z") & "] = ?", group, constant, footnote, foodCode, reference)
  End Sub

  Private Sub ExecuteComposition(ByVal sql As String, ByVal ParamArray values() As Object)
    Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
    connection.Open()
    Try
      Dim command As New System.Data.OleDb.OleDbCommand(sql, connection)
      For Each value As Object In values
        command.Parameters.AddWithValue("?", value)
      Next
      command.ExecuteNonQuery()
    Finally
      connection.Close()
    End Try
  End Sub

End Module
End Namespace

Namespace ___zalroto
''' <summary>
''' The ingredient declaration of a saved recipe (MainForm.ShowOptionsDialog): its ingredients in
''' descending weight, each with its share of the weight passed; in full, an ingredient that is a
''' recipe itself is followed by its own ingredients in brackets.
''' </summary>
Partial Public NotInheritable Class OptionsDialog
    Inherits Form

    ''' <summary>Fills the declaration of the saved recipe; weight is the recipe's weight in grams.</summary>
    Friend Sub hjo(ByVal recipeId As Long, ByVal showFull As Boolean, ByVal weight As Decimal)
        Dim parts As New List(Of String)
        For Each item As KeyValuePair(Of Long, Decimal) In ReadItems(recipeId)
            Dim food As Object() = ReadFood(item.Key)
            Dim part As String = CStr(food(0))
            If weight > 0 Then
                part &= " " & FormatNumber(item.Value / weight * 100D, 1) & "%"
            End If
            If showFull AndAlso CLng(food(1)) <> 0 Then
                Dim names As New List(Of String)
                For Each subItem As KeyValuePair(Of Long, Decimal) In ReadItems(CLng(food(1)))
                    names.Add(CStr(ReadFood(subItem.Key)(0)))
                Next
                If names.Count > 0 Then part &= " (" & String.Join(", ", names) & ")"
            End If
            parts.Add(part)
        Next
        DeclarationTextBox.Text = String.Join(", ", parts)
    End Sub

    ''' <summary>A saved recipe's foods and their quantities, the heaviest first.</summary>
    Private Shared Function ReadItems(ByVal recipeId As Long) As List(Of KeyValuePair(Of Long, Decimal))
        Dim items As New List(Of KeyValuePair(Of Long, Decimal))
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.RecipeConnectionString)
        connection.Open()
        Try
            Dim command As New System.Data.OleDb.OleDbCommand("SELECT " & Connections.Column("v[") & ", " & Connections.Column("nJ^QKVKF") & " FROM RecipeComponents WHERE RecipeId = ?", connection)
            command.Parameters.AddWithValue("?", recipeId)
            Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
            While reader.Read()
                items.Add(New KeyValuePair(Of Long, Decimal)(CLng(reader(Placeholder.DecodeText("v["))), CDec(Val(CStr(reader(Placeholder.DecodeText("nJ^QKVKF")) & "")))))
            End While
            reader.Close()
        Finally
            connection.Close()
        End Try
        Return items.OrderByDescending(Function(item) item.Value).ToList()
    End Function

    ''' <summary>A food's name for the declaration (its declaration name, else its name) and the recipe it stands for.</summary>
    Private Shared Function ReadFood(ByVal id As Long) As Object()
        Dim result() As Object = {String.Empty, 0L}
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
        connection.Open()
        Try
            Dim command As New System.Data.OleDb.OleDbCommand("SELECT " & Connections.Column("yPP[q^RZ") & ", " & Connections.Column("vQXMZ[VZQK{Z\S^M^KVPQq^RZ") & ", RecipeId FROM Food WHERE " & Connections.Column("v{") & " = ?", connection)
            command.Parameters.AddWithValue("?", id)
            Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
            If reader.Read() Then
                result(0) = CStr(reader(Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")) & "")
                If CStr(result(0)) = String.Empty Then result(0) = CStr(reader(Placeholder.DecodeText("yPP[q^RZ")) & "")
                result(1) = CLng(Val(CStr(reader("RecipeId") & "")))
            End If
            reader.Close()
        Finally
            connection.Close()
        End Try
        Return result
    End Function

End Class
End Namespace

' Four OleDb connections are built from the application settings and kept for the module's whole
' life, and the methods save recipes, recipe items and food fields through them. Most writes go
' the same way: a public method builds SQL with ? marks and hands the values to Run, which opens
' the shared connection, lets Execute bind the values in order and run the statement, and closes
' the connection in a Finally block. InsertRecord opens the connection itself so the insert and
' the ID query share one open session. ExecuteReader uses a connection of its own. Because the
' fields are shared, a second call must not open a connection that another call still holds open.
Namespace ___zalroto
Friend Module Connections

#Region "Private Members"
  Private _cp As ProgressForm
  Private templateConnection As System.Data.OleDb.OleDbConnection
  Private recipeConnection As System.Data.OleDb.OleDbConnection
  Private limitsConnection As System.Data.OleDb.OleDbConnection
  Private coFIDSConnection As System.Data.OleDb.OleDbConnection
#End Region

#Region "Constructors"
  ''' <summary>
  ''' A module's Sub New runs once, before any of its members is first used; the connections are
  ''' only created here, not opened.
  ''' </summary>
  Sub New()

    _cp = New ProgressForm()
    recipeConnection = New System.Data.OleDb.OleDbConnection(My.Settings.RecipeConnectionString)
    coFIDSConnection = New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
    limitsConnection = New System.Data.OleDb.OleDbConnection(My.Settings.LimitsConnectionString)
    templateConnection = New System.Data.OleDb.OleDbConnection(My.Settings.TemplateConnectionString)

  End Sub

#End Region

#Region "Methods"

  ''' <summary>
  ''' Runs a query on a connection of its own, which closes when the reader is closed.
  ''' </summary>
  Public Function ExecuteReader(ByVal sql As String, ByVal connectionString As String) As System.Data.OleDb.OleDbDataReader
    ' A new connection per call means the shared fields stay free, but the caller owns the reader:
    ' until it is closed, this connection stays open.
    Dim connection As New System.Data.OleDb.OleDbConnection(connectionString)
    connection.Open()
    Return New System.Data.OleDb.OleDbCommand(sql, connection).ExecuteReader(CommandBehavior.CloseConnection)
  End Function

  ''' <summary>
  ''' Saves a new recipe and returns the ID it was given (the ID passed in, 0 for a new recipe, is not used).
  ''' </summary>
  Public Function InsertRecord(ByVal recordId As Long, ByVal title As String, ByVal revision As String, ByVal recordDate As String,
                               ByVal total As String, ByVal taxAmount As String, ByVal adjustedTotal As String, ByVal yieldText As String,
                               ByVal active As Boolean, ByVal description As String, ByVal locked As Boolean, ByVal category As String,
                               ByVal reference As String, ByVal servingSize As String, ByVal servings As String, ByVal portions As String,
                               ByVal metric As Boolean, ByVal unit As String) As Long
    ' Opened here rather than through Run because the ID query below must run on the same open
    ' connection as the insert.
    recipeConnection.Open()
    Try
      ' The 17 values must follow the order of the 17 column names, because OleDb binds parameters
      ' by position and not by name; Date is quoted as a column name.
      Execute(recipeConnection, "INSERT INTO Recipes (Title, Revision, ""Date"", Total, TaxAmount, AdjustedTotal, Yield, Active, Description, Locked, Category, Reference, ServingSize, Servings, Portions, Metric, Unit) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
              title, revision, recordDate, total, taxAmount, adjustedTotal, yieldText, active, description, locked, category, reference, servingSize, servings, portions, metric, unit)
      ' last_insert_rowid gives the row ID of the latest insert on this connection only, which is
      ' why the connection stays open between the two statements.
      Return CLng(New System.Data.OleDb.OleDbCommand("SELECT last_insert_rowid()", recipeConnection).ExecuteScalar())
    Finally
      ' Runs whether the insert, the ID query or the conversion fails, so the shared connection is
      ' never left open.
      recipeConnection.Close()
    End Try
  End Function

  ''' <summary>
  ''' Saves the recipe's fields; True when the recipe was found.
  ''' </summary>
  Public Function UpdateRecord(ByVal recordId As Long, ByVal title As String, ByVal revision As String, ByVal recordDate As String,
                               ByVal total As String, ByVal taxAmount As String, ByVal adjustedTotal As String, ByVal yieldText As String,
                               ByVal active As Boolean, ByVal description As String, ByVal locked As Boolean, ByVal category As String,
                               ByVal reference As String, ByVal servingSize As String, ByVal servings As String, ByVal portions As String,
                               ByVal metric As Boolean, ByVal unit As String) As Boolean
    ' recordId comes last because the WHERE mark is the last ? in the text; an ID with no row
    ' affects 0 rows and gives False.
    Return Run(recipeConnection, "UPDATE Recipes SET Title = ?, Revision = ?, ""Date"" = ?, Total = ?, TaxAmount = ?, AdjustedTotal = ?, Yield = ?, Active = ?, Description = ?, Locked = ?, Category = ?, Reference = ?, ServingSize = ?, Servings = ?, Portions = ?, Metric = ?, Unit = ? WHERE ID = ?",
               title, revision, recordDate, total, taxAmount, adjustedTotal, yieldText, active, description, locked, category, reference, servingSize, servings, portions, metric, unit, recordId) > 0
  End Function

  ''' <summary>
  ''' Removes all the items of a recipe.
  ''' </summary>
  Public Sub DeleteRecordItems(ByVal recordId As Long)
    ' A recipe with no items deletes nothing and raises no error.
    Run(recipeConnection, "DELETE FROM RecipeComponents WHERE RecipeId = ?", recordId)
  End Sub

  ''' <summary>
  ''' Saves one item of a recipe: a food and its quantity.
  ''' </summary>
  Public Sub InsertRecordItem(ByVal recordId As Long, ByVal id As Long, ByVal quantity As String, ByVal quid As Boolean, ByVal percent As String,
                              ByVal foodCode As String, ByVal foodName As String, ByVal originalWater As String, ByVal costPerKilo As Decimal)
    ' The nine values follow the nine column names in order; the second value, id, is the one that
    ' jws later matches through the same column.
    Run(recipeConnection, "INSERT INTO RecipeComponents (RecipeId, " & Column("v[") & ", " & Column("nJ^QKVKF") & ", " & Column("njv{") & ", " &
        Column("oZM\ZQK") & ", FoodCode, " & Column("yPP[q^RZ") & ", " & Column("pMVXVQ^Sh^KZM") & ", " & Column("|PLKoZMtVSP") & ") VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)",
        recordId, id, quantity, quid, percent, foodCode, foodName, originalWater, costPerKilo)
  End Sub

  ''' <summary>
  ''' Removes one food from a saved recipe.
  ''' </summary>
  Public Sub jws(ByVal recordId As Long, ByVal id As Long)
    ' Both conditions must hold, so only this recipe's rows with that item ID go; if the recipe
    ' lists the same ID twice, every such row is removed.
    Run(recipeConnection, "DELETE FROM RecipeComponents WHERE RecipeId = ? AND " & Column("v[") & " = ?", recordId, id)
  End Sub

  ''' <summary>
  ''' Adds to the list the food's allergens it does not hold yet, each after a separator.
  ''' </summary>
  Public Function jzi(ByVal id As Long, ByVal allergens As String) As String
    ' The same separator is used both to split the incoming list and to join new names to it, so
    ' the list format stays consistent.
    Dim separator As String = Placeholder.DecodeText(ChrW(19))
    coFIDSConnection.Open()
    Try
      Dim command As New System.Data.OleDb.OleDbCommand("SELECT Allergens.AllergenName FROM Food_Allergen_Link INNER JOIN Allergens ON Allergens.ID = Food_Allergen_Link.AllergenId " &
                                                        "WHERE Food_Allergen_Link.FoodId = ? ORDER BY Allergens.AllergenName", coFIDSConnection)
      command.Parameters.AddWithValue("?", id)
      Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
      While reader.Read()
        Dim name As String = reader("AllergenName").ToString()
        ' The incoming list is split again for every row, so a name repeated in the results is
        ' added once. Example: a list of separator & "Egg", with the food linked to Egg and Milk,
        ' gives separator & "Egg" & separator & "Milk". Matching is exact and case-sensitive.
        If Not Split(allergens, separator).Contains(name) Then allergens &= separator & name
      End While
      reader.Close()
    Finally
      coFIDSConnection.Close()
    End Try
    Return allergens
  End Function

  ''' <summary>
  ''' Saves the food's ingredient declaration name.
  ''' </summary>
  Public Sub jwy(ByVal text As String, ByVal id As Long)
    ' The column name is passed unquoted; UpdateFood adds the double quotes.
    UpdateFood(Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ"), text, id)
  End Sub

  ''' <summary>
  ''' Saves the food's user reference.
  ''' </summary>
  Public Sub jwz(ByVal text As String, ByVal id As Long)
    UpdateFood(Placeholder.DecodeText("jLZMmZYZMZQ\Z"), text, id)
  End Sub

  ''' <summary>
  ''' Saves the food's cost per kilo.
  ''' </summary>
  Public Sub jxa(ByVal value As Decimal, ByVal id As Long)
    ' The Decimal is bound as a parameter unchanged and is not formatted as text.
    UpdateFood(Placeholder.DecodeText("|PLKoZMtVSP"), value, id)
  End Sub

  ''' <summary>
  ''' Saves one of the food's yes/no fields, the column named by the caller.
  ''' </summary>
  Public Sub jzt(ByVal id As Long, ByVal value As Boolean, ByVal columnName As String)
    ' The caller's text goes into the statement itself, not a parameter, so it must be the exact
    ' name of a Food column.
    UpdateFood(columnName, value, id)
  End Sub

  ''' <summary>
  ''' Saves the food's fruit, vegetable and nut percentage.
  ''' </summary>
  Public Sub jzu(ByVal id As Long, ByVal value As Decimal)
    UpdateFood(Placeholder.DecodeText("yiqoZM\ZQK^XZ"), value, id)
  End Sub

  ''' <summary>
  ''' Saves the food's information rows of the composition window.
  ''' </summary>
  Public Sub SaveCompositionInfo(ByVal id As Long, ByVal foodCode As String, ByVal foodName As String, ByVal description As String,
                                 ByVal foodGroup As String, ByVal constant As String, ByVal previous As String, ByVal comments As String,
                                 ByVal descriptionFootnote As String, ByVal userEntered As Boolean, ByVal declarationName As String, ByVal origin As String)
    ' Twelve values for eleven columns plus the ID, in the same order as the marks; the ID is
    ' bound last for the WHERE clause.
    Run(coFIDSConnection, "UPDATE Food SET " & Column("yPP[|P[Z") & " = ?, " & Column("yPP[q^RZ") & " = ?, " & Column("{ZL\MVOKVPQ") & " = ?, " &
        Column("yPP[xMPJO") & " = ?, " & Column("|PQLK^QK") & " = ?, " & Column("oMZIVPJL") & " = ?, " & Column("|PRRZQKL") & " = ?, " &
        Column("{ZL\MVOKVPQyPPKQPKZ") & " = ?, " & Column("jLZMzQKZMZ[") & " = ?, " & Column("vQXMZ[VZQK{Z\S^M^KVPQq^RZ") & " = ?, " &
        Column("pMVXVQ") & " = ? WHERE " & Column("v{") & " = ?",
        foodCode, foodName, description, foodGroup, constant, previous, comments, descriptionFootnote, userEntered, declarationName, origin, id)
  End Sub

  ''' <summary>
  ''' Marks the food as changed by the user.
  ''' </summary>
  Public Sub UpdateLastModified(ByVal id As Long)
    ' Writes True to the same column that SaveCompositionInfo fills from its userEntered argument.
    UpdateFood(Placeholder.DecodeText("jLZMzQKZMZ["), True, id)
  End Sub

  ''' <summary>
  ''' Sets one column of a food.
  ''' </summary>
  Private Sub UpdateFood(ByVal columnName As String, ByVal value As Object, ByVal id As Long)
    ' The column name is wrapped in double quotes so it is read as an identifier; the value and
    ' the ID are bound in that order.
    Run(coFIDSConnection, "UPDATE Food SET """ & columnName & """ = ? WHERE " & Column("v{") & " = ?", value, id)
  End Sub

  ''' <summary>
  ''' A column named by its hidden literal, quoted for SQL.
  ''' </summary>
  Friend Function Column(ByVal literal As String) As String
    ' The decoded name must not itself contain a double quote, or the quoted identifier would end
    ' early.
    Return """" & Placeholder.DecodeText(literal) & """"
  End Function

  ''' <summary>
  ''' Opens the connection, runs the statement and closes the connection again.
  ''' </summary>
  Private Function Run(ByVal connection As System.Data.OleDb.OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
    ' Open on a connection that is already open throws, so Run cannot be called while InsertRecord
    ' or jzi holds the same connection open.
    connection.Open()
    Try
      ' The Finally block runs after the row count has been taken, so the count is still returned
      ' once the connection closes.
      Return Execute(connection, sql, values)
    Finally
      connection.Close()
    End Try
  End Function

  ''' <summary>
  ''' Runs the statement on the open connection, the values bound to its ? marks in order.
  ''' </summary>
  Private Function Execute(ByVal connection As System.Data.OleDb.OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
    Dim command As New System.Data.OleDb.OleDbCommand(sql, connection)
    For Each value As Object In values
      ' The name "?" has no effect; OleDb matches each value to the next ? mark, so the count and
      ' order of values must match the SQL exactly.
      command.Parameters.AddWithValue("?", value)
    Next
    ' Returns the number of rows affected, which UpdateRecord compares against zero.
    Return command.ExecuteNonQuery()
  End Function

#End Region

#Region "Types"

  ''' <summary>
  ''' A value type, so assigning it copies every field; changing a copy does not change the
  ''' original.
  ''' </summary>
  Public Structure NutritionValues
    Public Title As String
    Public Value01 As String
    Public Value02 As String
    Public Value03 As String
    Public Value04 As String
    Public Value05 As String
    Public Value06 As String
    Public Value07 As String
    Public Value08 As String
    Public Value09 As String
    Public Value10 As String
    Public Value11 As String
    Public Value12 As String
    Public Value13 As String
    Public Value14 As String
    Public Value15 As String
    Public Value16 As String
    Public Value17 As String
    Public Value18 As String
    Public Value19 As String
    Public Value20 As String
    Public Value21 As String
    Public Value22 As String
    Public Value23 As String
    Public Value24 As String
    Public Value25 As String
    Public Value26 As String
    Public Value27 As String
    Public Value28 As String
    Public Value29 As String
    Public Value30 As String
    Public Value31 As String
    Public Score1 As Integer
    Public Score2 As Integer
    Public Score3 As Integer
    Public Score4 As Integer
    Public Score5 As Integer
    Public Score6 As Integer
    Public Score7 As Integer
    Public Allergens As String
  End Structure

  Public Enum ExportFormat As Integer
    [Default] = 0
    Alternate = 1
    Extended = 2
  End Enum

  Public Structure NutrientAmounts

    Public Weight As Decimal
    Public Energy As Decimal
    Public PL As Decimal
    Public TC As Decimal
    Public Sat As Decimal
    Public Mono As Decimal
    Public Poly As Decimal
    Public Odd As Decimal

  End Structure

  Public Structure QuantityCounts
    Public Count1 As Integer
    Public Count2 As Integer
    Public Count3 As Integer
    Public Count4 As Integer
    Public Count5 As Integer
    Public Count6 As Integer
    Public Count7 As Integer
    Public Count8 As Integer
  End Structure

  Public Structure IngredientInfo
    Public Slot As Long
    Public Nutrient As String
    Public Quantity As Decimal
    Public Contains As Boolean
    Public Allergens As String
  End Structure

#End Region

End Module
End Namespace

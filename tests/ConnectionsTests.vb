''' <summary>Connections' members against a fresh copy of the seed databases.</summary>
<TestFixture>
Public Class ConnectionsTests

    <SetUp>
    Public Sub FreshDatabases()
        TestDatabase.Reset()
    End Sub

    Private Shared Function Rows(ByVal sql As String, ByVal connectionString As String, ByVal ParamArray columns() As String) As List(Of String)
        Dim result As New List(Of String)
        Dim reader = Connections.ExecuteReader(sql, connectionString)
        While reader.Read()
            result.Add(String.Join("|", columns.Select(Function(c) reader(c).ToString())))
        End While
        reader.Close()
        Return result
    End Function

    Private Shared Function Q(ByVal literal As String) As String
        Return """" & Placeholder.DecodeText(literal) & """"
    End Function

    <Test>
    Public Sub RecipeWithTwoItemsIsSavedUpdatedAndLosesAnItem()
        Dim id As Long = Connections.InsertRecord(0, "Scones", "1", "01/02/2024", "450", "10", "405", "8", True, "Plain scones", False, "Bakery", "SC-1", "50", "8", "8", True, "g")
        Assert.That(id, [Is].GreaterThan(0L))
        Connections.InsertRecordItem(id, 1, "300", True, "66.67", "AA-001", "Flour, wheat, white, plain", "14.0", 0.8D)
        Connections.InsertRecordItem(id, 3, "150", False, "33.33", "BA-001", "Milk, whole, pasteurised, average", "87.8", 1.1D)
        Dim items As String = "SELECT * FROM RecipeComponents WHERE RecipeId = " & id & " ORDER BY ID"
        Assert.That(Rows(items, My.Settings.RecipeConnectionString, Placeholder.DecodeText("v["), Placeholder.DecodeText("nJ^QKVKF"), Placeholder.DecodeText("njv{"), Placeholder.DecodeText("|PLKoZMtVSP")),
                    [Is].EqualTo({"1|300|True|0.8", "3|150|False|1.1"}))

        Assert.That(Connections.UpdateRecord(id, "Cheese scones", "2", "01/02/2024", "500", "10", "450", "9", False, "", True, "Bakery", "SC-1", "50", "9", "9", False, "oz"), [Is].True)
        Assert.That(Rows("SELECT * FROM Recipes", My.Settings.RecipeConnectionString, "Title", "Revision", "Active", "Locked", "Unit"),
                    [Is].EqualTo({"Cheese scones|2|False|True|oz"}))
        Assert.That(Connections.UpdateRecord(id + 1, "x", "", "", "", "", "", "", False, "", False, "", "", "", "", "", False, ""), [Is].False)

        Connections.jws(id, 1)
        Assert.That(Rows(items, My.Settings.RecipeConnectionString, Placeholder.DecodeText("yPP[q^RZ")), [Is].EqualTo({"Milk, whole, pasteurised, average"}))
        Connections.DeleteRecordItems(id)
        Assert.That(Rows(items, My.Settings.RecipeConnectionString, "ID"), [Is].Empty)
    End Sub

    <Test>
    Public Sub FoodListMembersWriteTheFoodsEditableFields()
        Connections.jwy("Wheat flour (fortified)", 1)
        Connections.jwz("REF-7", 1)
        Connections.jxa(0.85D, 1)
        Connections.jzt(1, True, Placeholder.DecodeText("|PQK^VQLqJKL"))
        Connections.jzu(1, 12.5D)
        Dim columns() As String = {"vQXMZ[VZQK{Z\S^M^KVPQq^RZ", "jLZMmZYZMZQ\Z", "|PLKoZMtVSP", "|PQK^VQLqJKL", "|PQK^VQLyMJVK~Q[iZXZK^]SZ", "yiqoZM\ZQK^XZ"}
        Assert.That(Rows("SELECT * FROM Food WHERE " & Q("v{") & " IN (1, 2) ORDER BY " & Q("v{"), My.Settings.COFIDSConnectionString, columns.Select(Function(c) Placeholder.DecodeText(c)).ToArray()),
                    [Is].EqualTo({"Wheat flour (fortified)|REF-7|0.85|True||12.5", "White bread|||||"}))
    End Sub

    <Test>
    Public Sub CompositionInfoIsSavedAndTheFoodMarkedAsChangedByTheUser()
        Connections.SaveCompositionInfo(5, "CA-001", "Eggs, hen, whole, raw", "Per 100 g", "CA", "", "", "Free range", "", False, "Free range egg", "UK")
        Connections.UpdateLastModified(5)
        Assert.That(Rows("SELECT * FROM Food WHERE " & Q("v{") & " = 5", My.Settings.COFIDSConnectionString, Placeholder.DecodeText("yPP[q^RZ"), Placeholder.DecodeText("|PRRZQKL"), Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ"), Placeholder.DecodeText("jLZMzQKZMZ[")),
                    [Is].EqualTo({"Eggs, hen, whole, raw|Free range|Free range egg|True"}))
    End Sub

    <Test>
    Public Sub AllergensOfEachFoodAreAddedOnce()
        Dim separator As String = Placeholder.DecodeText(ChrW(19))
        Dim text As String = Connections.jzi(2, "")
        text = Connections.jzi(3, text)
        text = Connections.jzi(4, text)
        text = Connections.jzi(6, text)
        Assert.That(text, [Is].EqualTo(separator & "Cereals containing gluten" & separator & "Milk"))
    End Sub

    <Test>
    Public Sub FoodsAreReadByAListOfIds()
        Dim ids As String = String.Join(", ", {"9", "3", "12"})
        Assert.That(Rows("SELECT * FROM Food INNER JOIN Proximates ON Proximates.FoodId = Food." & Q("v{") & " WHERE Food." & Q("v{") & " IN (" & ids & ") ORDER BY Food." & Q("v{"),
                         My.Settings.COFIDSConnectionString, Placeholder.DecodeText("yPP[|P[Z"), "KCALSValue", "FATValue"),
                    [Is].EqualTo({"BA-001|64|3.6", "GA-001|563|46", "OB-001|744|82.2"}))
    End Sub

    <Test>
    Public Sub AReaderLeftOpenDoesNotLockOutAWrite()
        Dim reader = Connections.ExecuteReader("SELECT * FROM Food", My.Settings.COFIDSConnectionString)
        reader.Read()
        Connections.jwz("REF-9", 2)
        reader.Close()
        Assert.That(Rows("SELECT * FROM Food WHERE " & Q("v{") & " = 2", My.Settings.COFIDSConnectionString, Placeholder.DecodeText("jLZMmZYZMZQ\Z")), [Is].EqualTo({"REF-9"}))
    End Sub

    <Test>
    Public Sub MissingDatabaseIsMadeFromItsSql()
        Assert.That(IO.File.Exists(TestDatabase.File("Limits")), [Is].False)
        Assert.That(Rows("SELECT * FROM Traffic_Light_Limits", My.Settings.LimitsConnectionString, "FatRed100g", "SaltRedPortion"), [Is].EqualTo({"17.5|1.8"}))
        Assert.That(IO.File.Exists(TestDatabase.File("Limits")), [Is].True)
        Assert.That(Rows("SELECT 1 AS One", My.Settings.TemplateConnectionString, "One"), [Is].EqualTo({"1"}))
        Assert.That(IO.File.Exists(TestDatabase.File("Template")), [Is].True)
    End Sub

End Class

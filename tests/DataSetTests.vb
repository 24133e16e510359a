''' <summary>The typed datasets: their tables and relations, an XML round trip and Clone.</summary>
<TestFixture>
Public Class DataSetTests

    <Test>
    Public Sub NewDataSetsHoldAllTablesAndRelations()
        Dim cofids As New NutritionPro.COFIDSDataSet()
        Assert.That(cofids.Tables.Count, [Is].EqualTo(29))
        Assert.That(cofids.Relations.Count, [Is].EqualTo(16))
        For Each relation As DataRelation In cofids.Relations
            Assert.That(relation.ParentTable, [Is].SameAs(cofids.Food))
            Assert.That(relation.ParentColumns, [Is].EqualTo({cofids.Food.IDColumn}))
        Next
        Assert.That(cofids.Proximates.Columns.Count, [Is].EqualTo(84))
        Dim limits As New NutritionPro.LimitsDataSet()
        Assert.That(limits.Tables.Count, [Is].EqualTo(8))
        Assert.That(limits.Relations.Count, [Is].EqualTo(0))
        Assert.That(limits.Traffic_Light_Limits.Columns.Count, [Is].EqualTo(31))
        Assert.That(limits.Traffic_Light_Limits.PrimaryKey, [Is].EqualTo({limits.Traffic_Light_Limits.IDColumn}))
    End Sub

    <Test>
    Public Sub FoodWithProximatesAndTrafficLightLimitsRoundTripThroughXml()
        Dim cofids As New NutritionPro.COFIDSDataSet()
        Dim food As NutritionPro.COFIDSDataSet.FoodRow = cofids.Food.NewFoodRow()
        food(cofids.Food.FoodNameColumn) = "Apples, raw"
        cofids.Food.AddFoodRow(food)
        Dim proximates As NutritionPro.COFIDSDataSet.ProximatesRow = cofids.Proximates.NewProximatesRow()
        proximates.FoodId = CInt(food(cofids.Food.IDColumn))
        proximates.Water = "84.5"
        cofids.Proximates.AddProximatesRow(proximates)
        Dim limits As New NutritionPro.LimitsDataSet()
        Dim limit As NutritionPro.LimitsDataSet.Traffic_Light_LimitsRow = limits.Traffic_Light_Limits.NewTraffic_Light_LimitsRow()
        limit(limits.Traffic_Light_Limits.FatRed100gColumn) = 17.5D
        limits.Traffic_Light_Limits.AddTraffic_Light_LimitsRow(limit)

        Dim cofidsBack As NutritionPro.COFIDSDataSet = RoundTrip(cofids)
        Dim foodBack As NutritionPro.COFIDSDataSet.FoodRow = cofidsBack.Food.FindByID(CInt(food(cofids.Food.IDColumn)))
        Assert.That(foodBack(cofidsBack.Food.FoodNameColumn), [Is].EqualTo("Apples, raw"))
        Dim childrenBack As DataRow() = foodBack.GetProximatesRows()
        Assert.That(childrenBack.Length, [Is].EqualTo(1))
        Assert.That(DirectCast(childrenBack(0), NutritionPro.COFIDSDataSet.ProximatesRow).Water, [Is].EqualTo("84.5"))
        Dim limitsBack As NutritionPro.LimitsDataSet = RoundTrip(limits)
        Assert.That(limitsBack.Traffic_Light_Limits.Count, [Is].EqualTo(1))
        Assert.That(limitsBack.Traffic_Light_Limits(0)(limitsBack.Traffic_Light_Limits.FatRed100gColumn), [Is].EqualTo(17.5D))
    End Sub

    <Test>
    Public Sub CloneKeepsTheSchema()
        Dim cofids As New NutritionPro.COFIDSDataSet()
        Dim clone As NutritionPro.COFIDSDataSet = DirectCast(cofids.Clone(), NutritionPro.COFIDSDataSet)
        Assert.That(clone.Tables.Cast(Of DataTable).Select(Function(t) t.TableName), [Is].EqualTo(cofids.Tables.Cast(Of DataTable).Select(Function(t) t.TableName)))
        Assert.That(clone.Relations.Count, [Is].EqualTo(16))
        Assert.That(clone.Proximates.WATERColumn.Table, [Is].SameAs(clone.Proximates))
        Assert.That(clone.Food.Rows.Count, [Is].EqualTo(0))
        Dim limits As NutritionPro.LimitsDataSet = DirectCast(New NutritionPro.LimitsDataSet().Clone(), NutritionPro.LimitsDataSet)
        Assert.That(limits.Traffic_Light_Limits.Columns.Count, [Is].EqualTo(31))
    End Sub

    Private Shared Function RoundTrip(Of T As {DataSet, New})(ByVal data As T) As T
        Dim xml As New IO.StringWriter()
        data.WriteXml(xml)
        Dim back As New T()
        back.ReadXml(New IO.StringReader(xml.ToString()))
        Return back
    End Function

End Class

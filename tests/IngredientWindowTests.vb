''' <summary>
''' The ingredient window (DataGridForm), opened as MainForm.OpenRecipeEditor opens it.
''' </summary>
<TestFixture>
Public Class IngredientWindowTests

    Private _shell As MainContainer

    <SetUp>
    Public Sub SetUp()
        TestDatabase.Reset()
        My.Settings.UseAOACFibre = False
        _shell = New MainContainer()
        _shell.Show()
    End Sub

    <TearDown>
    Public Sub TearDown()
        _shell.Close()
        My.Settings.UseAOACFibre = False
    End Sub

    ''' <summary>The window for one food, as a double-click on its row of a recipe opens it.</summary>
    Private Function OpenIngredient(ByVal foodId As Integer) As DataGridForm
        Dim frm As New DataGridForm
        frm.cuf = CStr(foodId)
        frm.cgK = 100
        frm.cue = 100
        frm.ctV = 100
        frm.cgN = 1
        frm.MdiParent = _shell
        frm.htd(False, False)
        frm.hsn()
        frm.Show()
        Return frm
    End Function

    <Test>
    Public Sub IngredientShowsItsNutrients()
        Dim frm As DataGridForm = OpenIngredient(4)
        With frm.NutrientGrid
            Assert.That(.Rows.Count, [Is].EqualTo(43))
            Assert.That(.Item(2, 1).Value, [Is].EqualTo(1725D))
            Assert.That(.Item(2, 7).Value, [Is].EqualTo(21.7D))
            Assert.That(.Item(2, 13).Value, [Is].EqualTo(1.8075D))
            Assert.That(.Item(2, 5).Value, [Is].Null)
        End With
        Assert.That(frm.dlG.Item(Placeholder.DecodeText("\PSoPMKVPQ"), 6).Value, [Is].EqualTo(34.9D))
        Assert.That(frm.NutrientSplit.Panel2Collapsed, [Is].True)
    End Sub

    <Test>
    Public Sub FibreRowFollowsTheAOACSetting()
        Assert.That(OpenIngredient(1).NutrientGrid.Item(2, 11).Value, [Is].EqualTo(3.1D))
        My.Settings.UseAOACFibre = True
        Assert.That(OpenIngredient(1).NutrientGrid.Item(2, 11).Value, [Is].EqualTo(3.6D))
    End Sub

    <Test>
    Public Sub ReferenceIntakesStopAtALostColumnName()
        Dim frm As DataGridForm = OpenIngredient(4)
        Assert.That(Sub() frm.ReferenceIntakesButton.PerformClick(), Throws.InstanceOf(Of ArgumentException))
    End Sub

    <Test>
    Public Sub NutrientProfileStopsAtALostColumnName()
        Dim frm As DataGridForm = OpenIngredient(4)
        Assert.That(Sub() frm.ProfileButton.PerformClick(), Throws.InstanceOf(Of ArgumentException))
    End Sub

    <Test>
    Public Sub ReportAndUnlicensedNotice()
        Dim frm As DataGridForm = OpenIngredient(4)
        frm.ReportButton.PerformClick()
        Assert.That(_shell.MdiChildren.OfType(Of ChildForm)().Count(), [Is].EqualTo(1))
        Using answerer As New DialogAnswerer(DialogResult.OK)
            frm.LicenceButton.PerformClick()
            Assert.That(answerer.Shown, Has.Some.StartsWith(Placeholder.DecodeText("{zrp" & ChrW(31) & "rp{z") & "|"))
        End Using
    End Sub

    <Test>
    Public Sub PointsCountWholeStepsAboveAndStopAtTheCap()
        Assert.That(ReservedModuleA.CalculatePoints("335", 335, 10), [Is].EqualTo(0))
        Assert.That(ReservedModuleA.CalculatePoints("336", 335, 10), [Is].EqualTo(1))
        Assert.That(ReservedModuleA.CalculatePoints("31.6", 4.5D, 10), [Is].EqualTo(7))
        Assert.That(ReservedModuleA.CalculatePoints("99", 0.9D, 5), [Is].EqualTo(5))
        Assert.That(ReservedModuleA.CalculatePoints("", 1, 10), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub FruitVegetableAndNutPoints()
        Assert.That(ReservedModuleA.PointsFromValue(40), [Is].EqualTo(0))
        Assert.That(ReservedModuleA.PointsFromValue(41), [Is].EqualTo(1))
        Assert.That(ReservedModuleA.PointsFromValue(61), [Is].EqualTo(2))
        Assert.That(ReservedModuleA.PointsFromValue(81), [Is].EqualTo(5))
    End Sub

End Class

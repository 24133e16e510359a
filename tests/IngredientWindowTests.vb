''' <summary>
''' The ingredient window (DataGridForm), opened from the program's start: a double-click on an
''' ingredient of the recipe window (MainForm.OpenRecipeEditor).
''' </summary>
<TestFixture>
Public Class IngredientWindowTests

    Private _shell As MainContainer

    <SetUp>
    Public Sub OpenTheProgram()
        TestDatabase.Reset()
        My.Settings.UseAOACFibre = False
        Dim app As New My.MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        _shell = DirectCast(GetType(My.MyApplication).GetProperty("MainForm", flags).GetValue(app), MainContainer)
        _shell.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseTheProgram()
        My.Settings.UseAOACFibre = False
        Using New DialogAnswerer(DialogResult.No, DialogResult.No, DialogResult.No, DialogResult.No)
            _shell.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Picks the food into the recipe window the program opens at its start and double-clicks its
    ''' row: the ingredient window that opens.
    ''' </summary>
    Private Function OpenIngredient(ByVal foodName As String) As DataGridForm
        Dim recipe As MainForm = _shell.MdiChildren.OfType(Of MainForm)().First()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each picker As DialogForm In Application.OpenForms.OfType(Of DialogForm)().ToList()
                                       If picker.Visible Then
                                           timer.Stop()
                                           picker.FindTextBox.Text = foodName
                                           picker.cJU.PerformClick()
                                           picker.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        recipe.AddToolStripButton.PerformClick()
        timer.Dispose()
        Dim grid As DataGridView = recipe.dgvItems
        grid.CurrentCell = grid.Item(2, grid.Rows.Count - 1)
        grid.GetType().GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(2, grid.CurrentRow.Index)})
        Return _shell.MdiChildren.OfType(Of DataGridForm)().Last()
    End Function

    <Test>
    Public Sub IngredientShowsItsNutrients()
        Dim frm As DataGridForm = OpenIngredient("Cheddar")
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
        Assert.That(OpenIngredient("Flour, wheat").NutrientGrid.Item(2, 11).Value, [Is].EqualTo(3.1D))
        My.Settings.UseAOACFibre = True
        Assert.That(OpenIngredient("Flour, wheat").NutrientGrid.Item(2, 11).Value, [Is].EqualTo(3.6D))
    End Sub

    <Test>
    Public Sub ReferenceIntakesStopAtALostColumnName()
        Dim frm As DataGridForm = OpenIngredient("Cheddar")
        Assert.That(Sub() frm.ReferenceIntakesButton.PerformClick(), Throws.InstanceOf(Of ArgumentException))
    End Sub

    <Test>
    Public Sub NutrientProfileStopsAtALostColumnName()
        Dim frm As DataGridForm = OpenIngredient("Cheddar")
        Assert.That(Sub() frm.ProfileButton.PerformClick(), Throws.InstanceOf(Of ArgumentException))
    End Sub

    <Test>
    Public Sub ReportAndUnlicensedNotice()
        Dim frm As DataGridForm = OpenIngredient("Cheddar")
        frm.ReportButton.PerformClick()
        Dim report As ChildReportForm = _shell.MdiChildren.OfType(Of ChildReportForm)().Single()
        ' No results are shown there, so a click on its traffic-light button opens no label.
        Dim button As ToolStripItem = report.TrafficLightButton
        Dim centre As New MouseEventArgs(MouseButtons.Left, 1, button.Bounds.X + button.Bounds.Width \ 2, button.Bounds.Y + button.Bounds.Height \ 2, 0)
        For Each handler As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            GetType(ToolStrip).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(button.Owner, {centre})
        Next
        Assert.That(_shell.MdiChildren.OfType(Of NutritionForm)(), [Is].Empty)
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

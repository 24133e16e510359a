''' <summary>
''' The composition window: a food opened from the food list (its values edited, saved and read
''' back; its information, factors and notes tabs) and a recipe's composition.
''' </summary>
<TestFixture>
Public Class CompositionTests

    Private _shell As MainContainer

    <SetUp>
    Public Sub StartProgram()
        TestDatabase.Reset()
        Dim app As New My.MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        _shell = DirectCast(GetType(My.MyApplication).GetProperty("MainForm", flags).GetValue(app), MainContainer)
        _shell.Show()
    End Sub

    <TearDown>
    Public Sub CloseProgram()
        Using New DialogAnswerer(DialogResult.No, DialogResult.No)
            _shell.Close()
        End Using
    End Sub

    ''' <summary>Food List menu, then a double click on the food's row header; answers the tabs' load messages.</summary>
    Private Function OpenFood(ByVal id As Long, ByVal loadMessages As Integer) As CompositionForm
        For Each child As Form In _shell.MdiChildren
            child.Close()
        Next
        _shell.FoodListToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim list As GridEditorForm = _shell.MdiChildren.OfType(Of GridEditorForm)().Single()
        Dim row As DataGridViewRow = list.dka.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CLng(r.Cells(Placeholder.DecodeText("v{")).Value) = id)
        Using answers As New DialogAnswerer(Enumerable.Repeat(DialogResult.OK, loadMessages).ToArray())
            Dim header As Rectangle = list.dka.GetCellDisplayRectangle(-1, row.Index, False)
            GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(list.dka,
                {New MouseEventArgs(MouseButtons.Left, 2, header.X + header.Width \ 2, header.Y + header.Height \ 2, 0)})
            Application.DoEvents()
            Assert.That(answers.Shown, Has.Count.EqualTo(loadMessages))
        End Using
        Return _shell.MdiChildren.OfType(Of CompositionForm)().Single()
    End Function

    Private Shared Function Nutrient(ByVal grid As DataGridView, ByVal field As String) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(4).Value) = field)
    End Function

    ''' <summary>Types a value into a cell; False when the cell refuses the edit.</summary>
    Private Shared Function Edit(ByVal cell As DataGridViewCell, ByVal value As String) As Boolean
        cell.DataGridView.CurrentCell = cell
        If Not cell.DataGridView.BeginEdit(True) Then Return False
        cell.DataGridView.EditingControl.Text = value
        Return cell.DataGridView.EndEdit()
    End Function

    <Test>
    Public Sub UserEnteredFoodValueIsEditedSavedAndReadBack()
        Dim frm As CompositionForm = OpenFood(13, 2)
        Dim protein As DataGridViewRow = Nutrient(frm.dgvProximates, "PROT")
        Assert.That(CDec(protein.Cells(1).Value), [Is].EqualTo(1.5D))
        Assert.That(Edit(protein.Cells(0), "Protein"), [Is].False)
        Assert.That(Edit(protein.Cells(3), "9"), [Is].False)
        Assert.That(Edit(protein.Cells(1), "2.5"), [Is].True)
        Assert.That(CDec(protein.Cells(2).Value), [Is].EqualTo(2.5D))
        Assert.That(CDec(protein.Cells(3).Value), [Is].EqualTo(2.5D))
        Using answers As New DialogAnswerer(DialogResult.Yes)
            frm.Close()
            Assert.That(answers.Shown, Has.Count.EqualTo(1))
        End Using

        frm = OpenFood(13, 2)
        Assert.That(CDec(Nutrient(frm.dgvProximates, "PROT").Cells(1).Value), [Is].EqualTo(2.5D))
        Assert.That(frm.chartProximates.Series(0).Points.Single(Function(p) p.AxisLabel = "PROT").YValues(0), [Is].EqualTo(2.5))
        Dim reader = Connections.ExecuteReader("SELECT PROT FROM Proximates WHERE FoodId = 13", My.Settings.COFIDSConnectionString)
        reader.Read()
        Assert.That(reader("PROT"), [Is].EqualTo("2.5"))
        reader.Close()
    End Sub

    <Test>
    Public Sub EditNotSavedWhenTheCloseQuestionIsAnsweredNo()
        Dim frm As CompositionForm = OpenFood(13, 2)
        Edit(Nutrient(frm.dgvInorganics, "NA").Cells(1), "999")
        Using New DialogAnswerer(DialogResult.No)
            frm.Close()
        End Using
        frm = OpenFood(13, 2)
        Assert.That(CDec(Nutrient(frm.dgvInorganics, "NA").Cells(1).Value), [Is].Not.EqualTo(999D))
    End Sub

    ''' <summary>
    ''' The information and factors tabs get their rows and labels, then stop at their hidden SQL
    ''' text (Connections.ExecuteReader); the notes tab lists the food's footnotes with its group,
    ''' code, name and description.
    ''' </summary>
    <Test>
    Public Sub FoodTabsStopWhereTheirSqlIsHiddenAndNotesListTheFootnotes()
        Dim frm As CompositionForm = OpenFood(2, 2)
        Assert.That(frm.dgvNotes.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Take(4).Select(Function(c) c.Value))),
                    [Is].EqualTo({"Breads|AD-001|Bread, white, sliced|Per 100 g"}))
        Assert.That(frm.dgvInformation.RowCount, [Is].EqualTo(11))
        Assert.That(frm.dgvFactors.RowCount, [Is].EqualTo(7))
        Assert.That(frm.dgvFactors.Item(2, 1).Value, [Is].EqualTo(Placeholder.DecodeText("z{opm")))
        Dim hiddenSql As Exception = Assert.Catch(Sub() frm.BuildResultsGrid())
        Assert.That(hiddenSql.Message, Does.Contain("syntax error"))
        Assert.That(hiddenSql.StackTrace, Does.Contain("Connections.ExecuteReader"))
        Assert.That(Assert.Catch(Sub() frm.LoadDataGridViews()).Message, Does.Contain("syntax error"))
        frm.Close()
    End Sub

    ''' <summary>
    ''' The recipe window at the program's start: flour 300 g and whole milk 100 g, a 10 % loss
    ''' (360 g), 90 g portions. Its save stores the recipe, then stops at the items' lost column names;
    ''' the Composition button then opens the saved recipe's composition.
    ''' </summary>
    ''' <summary>The recipe window the program opens at its start, with flour 300 g and whole milk 100 g picked by its Add button.</summary>
    Private Function RecipeOfFlourAndMilk() As MainForm
        Dim recipe As MainForm = _shell.MdiChildren.OfType(Of MainForm)().Single()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each picker As DialogForm In Application.OpenForms.OfType(Of DialogForm)().Where(Function(f) f.Visible).ToList()
                                       timer.Stop()
                                       For Each name As String In {"Flour", "Milk, whole"}
                                           picker.FindTextBox.Text = name
                                           picker.cJU.PerformClick()
                                       Next
                                       picker.Close()
                                   Next
                               End Sub
        timer.Start()
        recipe.AddToolStripButton.PerformClick()
        timer.Dispose()
        recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 0).Value = 300
        recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 1).Value = 100
        Return recipe
    End Function

    <Test>
    Public Sub RecipeCompositionSumsTheIngredientsAndScalesByWeightAndPortion()
        Dim recipe As MainForm = RecipeOfFlourAndMilk()
        recipe.txtTaxAmount.Text = "10"
        recipe.txtServingSize.Text = "90"
        recipe.txtTitle.Text = "Scones"
        recipe.txtReference.Text = "SC-1"
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() recipe.SaveToolStripButton.PerformClick())
        recipe.CompositionToolStripButton.PerformClick()

        Dim frm As CompositionForm = _shell.MdiChildren.OfType(Of CompositionForm)().Single()
        Assert.That(frm.tabControlInfo.TabPages.Count, [Is].EqualTo(14))
        Dim protein As DataGridViewRow = Nutrient(frm.dgvProximates, "PROT")
        Assert.That(CDec(protein.Cells(2).Value), [Is].EqualTo(9.4D * 3 + 3.3D))
        Assert.That(CDec(protein.Cells(1).Value), [Is].EqualTo(8.75D))
        Assert.That(CDec(protein.Cells(3).Value), [Is].EqualTo(7.875D))
        Assert.That(frm.chartProximates.Series(0).Points.Single(Function(p) p.AxisLabel = "PROT").YValues(0), [Is].EqualTo(8.75))
        Assert.That(frm.chartInorganics2.Series(0).Points.Single(Function(p) p.AxisLabel = "NA").YValues(0), [Is].EqualTo((3 * 3 + 43) * 90 / 360.0))
        Assert.That(Edit(protein.Cells(1), "1"), [Is].False)
        frm.Close()
    End Sub

    ''' <summary>
    ''' A 100 % cooking loss leaves no finished weight: saved while it had no ingredients, the
    ''' recipe's composition shows its per recipe values, and 0 per 100 g and per portion.
    ''' </summary>
    <Test>
    Public Sub RecipeCompositionWithNoFinishedWeightShowsPerRecipeValuesOnly()
        Dim recipe As MainForm = _shell.MdiChildren.OfType(Of MainForm)().Single()
        recipe.txtTitle.Text = "Scones"
        recipe.txtReference.Text = "SC-1"
        Using New DialogAnswerer(DialogResult.OK)
            recipe.SaveToolStripButton.PerformClick()
        End Using
        RecipeOfFlourAndMilk()
        recipe.txtServingSize.Text = "90"
        ' The Percentage field entered, typed into and left.
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(Control).GetMethod("OnEnter", flags).Invoke(recipe.txtTaxAmount, {EventArgs.Empty})
        recipe.txtTaxAmount.Text = "100"
        GetType(Control).GetMethod("OnValidating", flags).Invoke(recipe.txtTaxAmount, {New System.ComponentModel.CancelEventArgs()})
        Assert.That(recipe.txtAdjustedTotal.Text, [Is].EqualTo("0"))
        Using answers As New DialogAnswerer()
            recipe.CompositionToolStripButton.PerformClick()
            Assert.That(answers.Shown, [Is].Empty, "a failure in the window's Load is shown, not raised")
        End Using

        Dim protein As DataGridViewRow = Nutrient(_shell.MdiChildren.OfType(Of CompositionForm)().Single().dgvProximates, "PROT")
        Assert.That({CDec(protein.Cells(1).Value), CDec(protein.Cells(2).Value), CDec(protein.Cells(3).Value)}, [Is].EqualTo({0D, 9.4D * 3 + 3.3D, 0D}))
    End Sub

End Class

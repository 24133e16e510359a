''' <summary>
''' The recipe window, opened as the program opens it (the shell's start), driven through its
''' tool strip, grid and fields against a fresh copy of the seed databases.
''' </summary>
<TestFixture>
Public Class RecipeWindowTests

    Private _shell As MainContainer
    Private _recipe As MainForm

    <SetUp>
    Public Sub OpenTheProgram()
        TestDatabase.Reset()
        Dim app As New My.MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        _shell = DirectCast(GetType(My.MyApplication).GetProperty("MainForm", flags).GetValue(app), MainContainer)
        _shell.Show()
        Application.DoEvents()
        _recipe = DirectCast(_shell.ActiveMdiChild, MainForm)
    End Sub

    <TearDown>
    Public Sub CloseTheProgram()
        Using New DialogAnswerer(DialogResult.No, DialogResult.No, DialogResult.No, DialogResult.No)
            _shell.Close()
        End Using
    End Sub

#Region " Helpers "

    Private Shared Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, args)
    End Function

    ''' <summary>Enters the field, types the text and raises its Validating event; True when the entry was refused.</summary>
    Private Shared Function Refused(ByVal field As Control, ByVal text As String) As Boolean
        CallPrivate(field, "OnEnter", EventArgs.Empty)
        field.Text = text
        Dim e As New System.ComponentModel.CancelEventArgs()
        CallPrivate(field, "OnValidating", e)
        Return e.Cancel
    End Function

    Private Shared Function Cell(ByVal recipe As MainForm, ByVal literal As String, ByVal row As Integer) As Object
        Return recipe.dgvItems.Item(Placeholder.DecodeText(literal), row).Value
    End Function

    ''' <summary>Clicks the button; in the picker that opens, each name is found and chosen, then the picker closes.</summary>
    Private Shared Sub Pick(ByVal button As ToolStripItem, ByVal ParamArray names() As String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each picker As DialogForm In Application.OpenForms.OfType(Of DialogForm)().ToList()
                                       If picker.Visible Then
                                           timer.Stop()
                                           For Each name As String In names
                                               picker.FindTextBox.Text = name
                                               picker.cJU.PerformClick()
                                           Next
                                           picker.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
    End Sub

    Private Shared Function Recipes() As List(Of String)
        Dim result As New List(Of String)
        Dim reader = Connections.ExecuteReader("SELECT Title, Revision, Reference FROM Recipes ORDER BY ID", My.Settings.RecipeConnectionString)
        While reader.Read()
            result.Add(reader("Title") & "|" & reader("Revision") & "|" & reader("Reference"))
        End While
        reader.Close()
        Return result
    End Function

    Private Function StatusText() As String
        Return _shell.tsslHelp.Text
    End Function

#End Region

    <Test>
    Public Sub IngredientIsAddedReplacedAndRemovedWithItsConfirmation()
        Pick(_recipe.AddToolStripButton, "Cheddar")
        Assert.That(_recipe.dgvItems.Rows.Count, [Is].EqualTo(1))
        Assert.That(Cell(_recipe, "v[", 0), [Is].EqualTo(4L))
        Assert.That(Cell(_recipe, "yPP[q^RZ", 0), [Is].EqualTo("Cheese, Cheddar"))

        Pick(_recipe.ReplaceToolStripButton, "Milk, whole")
        Assert.That(_recipe.dgvItems.Rows.Count, [Is].EqualTo(1))
        Assert.That(Cell(_recipe, "yPP[q^RZ", 0), [Is].EqualTo("Milk, whole, pasteurised, average"))

        Using answers As New DialogAnswerer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
            ' Remove ends in ResetGridRows, which fails at a lost SQL statement while rows remain.
            Dim failure As Exception = Assert.Catch(Sub() _recipe.RemoveToolStripButton.PerformClick())
            Assert.That(failure.StackTrace, Does.Contain("CheckRecordExists"))
            Assert.That(_recipe.dgvItems.Rows.Count, [Is].EqualTo(1), "cancelled")
            _recipe.RemoveToolStripButton.PerformClick()
            Assert.That(_recipe.dgvItems.Rows.Count, [Is].EqualTo(0), "confirmed")
            _recipe.RemoveToolStripButton.PerformClick()
            Assert.That(answers.Shown.Count, [Is].EqualTo(3))
            Assert.That(answers.Shown(2), Does.StartWith(Placeholder.DecodeText("qP" & ChrW(31) & "vQXMZ[VZQK" & ChrW(31) & "lZSZ\KZ[")))
        End Using
    End Sub

    <Test, SetCulture("en-GB")>
    Public Sub QuantitiesGiveRowValuesPercentagesAndTotals()
        Pick(_recipe.AddToolStripButton, "Flour", "Milk, whole")
        _recipe.dgvItems.Item(Placeholder.DecodeText("|PLKoZMtVSP"), 0).Value = 2
        _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 0).Value = 300
        _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 1).Value = 100
        Assert.That(CDbl(Cell(_recipe, "i^SJZ", 0)), [Is].EqualTo(0.6))
        Assert.That(_recipe.txtTotal.Text, [Is].EqualTo("400"))
        Assert.That(Cell(_recipe, "oZM\ZQK", 0), [Is].EqualTo("75.00"))
        Assert.That(Cell(_recipe, "oZM\ZQK", 1), [Is].EqualTo("25.00"))
        Assert.That(_recipe.txtAdjustedTotal.Text, [Is].EqualTo("400"))
        Assert.That(_recipe.txtTaxAmount.Text, [Is].EqualTo("0"))

        Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK)
            Assert.That(Refused(_recipe.txtTaxAmount, "abc"), [Is].True)
            Assert.That(Refused(_recipe.txtTaxAmount, "101"), [Is].True)
            Assert.That(Refused(_recipe.txtTaxAmount, "10"), [Is].False)
            Assert.That(_recipe.txtAdjustedTotal.Text, [Is].EqualTo("360"))
            Assert.That(Refused(_recipe.txtAdjustedTotal, "abc"), [Is].True)
            Assert.That(Refused(_recipe.txtAdjustedTotal, "401"), [Is].True)
            Assert.That(Refused(_recipe.txtAdjustedTotal, "300"), [Is].False)
            Assert.That(_recipe.txtTaxAmount.Text, [Is].EqualTo("25"))
            Assert.That(answers.Shown.Count, [Is].EqualTo(4))
        End Using
    End Sub

    <Test, SetCulture("en-GB")>
    Public Sub NutrientsAreSummedByQuantityAndScaledByTheAdjustedTotal()
        Pick(_recipe.AddToolStripButton, "Flour", "Milk, whole")
        Assert.That(CDbl(Cell(_recipe, "pMVXVQ^Sh^KZM", 0)), [Is].EqualTo(14.0))
        _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 0).Value = 300
        _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 1).Value = 100
        _recipe.txtAdjustedTotal.Text = "360"
        Dim args() As Object = {False, False, New Connections.NutritionValues()}
        CallPrivate(_recipe, "ApplyNutritionValues", args)
        Dim amounts As Connections.NutrientAmounts = CType(_recipe.GetType().GetField("_dataSource", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(_recipe), Connections.NutrientAmounts)
        Assert.That(amounts.Weight, [Is].EqualTo(400D))
        Assert.That(amounts.Energy, [Is].EqualTo(341D * 3 + 64D))
        Assert.That(amounts.PL, [Is].EqualTo(1.3D * 3 + 3.6D))
        Assert.That(amounts.TC, [Is].EqualTo(1.5D * 3 + 4.6D))
        Assert.That(amounts.Sat, [Is].EqualTo(0.2D * 3 + 2.3D))
        Assert.That(amounts.Odd, [Is].EqualTo((3D * 3 + 43D) * 2.5D / 1000D))
    End Sub

    ''' <summary>Types a value into a cell as a user does (begin edit, the editing control's text, end edit); False when refused.</summary>
    Private Shared Function Typed(ByVal cell As DataGridViewCell, ByVal text As String) As Boolean
        cell.DataGridView.CurrentCell = cell
        cell.DataGridView.BeginEdit(True)
        cell.DataGridView.EditingControl.Text = text
        Dim taken As Boolean = cell.DataGridView.EndEdit()
        If Not taken Then cell.DataGridView.CancelEdit()
        Return taken
    End Function

    <Test, SetCulture("en-GB")>
    Public Sub QuantitiesAreTypedWithDecimals()
        Pick(_recipe.AddToolStripButton, "Flour", "Milk, whole")
        Dim quantity As Integer = _recipe.dgvItems.Columns(Placeholder.DecodeText("nJ^QKVKF")).Index
        Assert.That(Typed(_recipe.dgvItems.Item(quantity, 0), "12.5"), [Is].True)
        Assert.That(Typed(_recipe.dgvItems.Item(quantity, 1), "37.5"), [Is].True)
        Assert.That(Cell(_recipe, "oZM\ZQK", 0), [Is].EqualTo("25.00"))
        Assert.That(Cell(_recipe, "oZM\ZQK", 1), [Is].EqualTo("75.00"))
        Assert.That(_recipe.txtTotal.Text, [Is].EqualTo("50"))
        Assert.That(Typed(_recipe.dgvItems.Item(quantity, 0), "abc"), [Is].False)
        Assert.That(CDec(Cell(_recipe, "nJ^QKVKF", 0)), [Is].EqualTo(12.5D))
    End Sub

    <Test>
    Public Sub SavingInsertsThenUpdatesAndRefusesWhatItMust()
        Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.OK, DialogResult.OK)
            _recipe.SaveToolStripButton.PerformClick()
            _recipe.txtTitle.Text = "Scones"
            _recipe.txtReference.Text = "SC-1"
            _recipe.SaveToolStripButton.PerformClick()
            _recipe.txtTitle.Text = "Cheese scones"
            _recipe.SaveToolStripButton.PerformClick()
            Assert.That(answers.Shown.Count, [Is].EqualTo(4), String.Join(vbLf, answers.Shown))
            Assert.That(answers.Shown(0), Does.StartWith(Placeholder.DecodeText("kVKSZ" & ChrW(16) & "mZYZMZQ\Z" & ChrW(31) & "rVLLVQX")))
        End Using
        Assert.That(Recipes(), [Is].EqualTo({"Cheese scones||SC-1"}))
        Assert.That(_recipe.Text, Does.Contain("Cheese scones"))

        _shell.NewRecipeToolStripButton.PerformClick()
        Dim second As MainForm = DirectCast(_shell.ActiveMdiChild, MainForm)
        Pick(second.AddToolStripButton, "Flour")
        second.txtTitle.Text = "Cheese scones"
        second.txtReference.Text = "SC-1"
        Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.OK, DialogResult.Cancel, DialogResult.OK)
            second.SaveToolStripButton.PerformClick()
            second.txtRevision.Text = "2"
            second.SaveToolStripButton.PerformClick()
            Assert.That(answers.Shown(0), Does.StartWith(Placeholder.DecodeText("|^QQPK" & ChrW(31) & "l^IZ")))
            Assert.That(answers.Shown(2), Does.StartWith(Placeholder.DecodeText("nJ^QKVKF" & ChrW(31) & "h^MQVQX")))
        End Using
        Assert.That(Recipes().Count, [Is].EqualTo(1))

        ' With a quantity the save reaches the items' columns that ValidateInput names by lost
        ' (empty) names: the grid has no such column.
        second.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 0).Value = 250
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() second.SaveToolStripButton.PerformClick())
    End Sub

    <Test>
    Public Sub ClosingWithUnsavedChangesAsksToSave()
        _recipe.txtTitle.Text = "Scones"
        Using answers As New DialogAnswerer(DialogResult.Yes, DialogResult.OK)
            _recipe.Close()
            Assert.That(answers.Shown.Count, [Is].EqualTo(2))
            Assert.That(answers.Shown(0), Does.StartWith(Placeholder.DecodeText("l^IZ" & ChrW(31) & "mZ\VOZ")))
        End Using
        Assert.That(_recipe.IsDisposed, [Is].False, "refused save keeps the window")
        ' A save that finds its recipe gone fails, and the window still asks before it closes.
        _recipe.txtReference.Text = "SC-1"
        Using New DialogAnswerer(DialogResult.OK, DialogResult.OK)
            _recipe.SaveToolStripButton.PerformClick()
            Connections.ExecuteReader("DELETE FROM Recipes", My.Settings.RecipeConnectionString).Close()
            _recipe.txtTitle.Text = "Cheese scones"
            _recipe.SaveToolStripButton.PerformClick()
        End Using
        Using answers As New DialogAnswerer(DialogResult.No)
            _recipe.Close()
            Assert.That(answers.Shown.Count, [Is].EqualTo(1))
        End Using
        Assert.That(_shell.MdiChildren, [Is].Empty)
    End Sub

    <Test>
    Public Sub UntouchedWindowClosesUnasked()
        ' Closing validates every field under Mono; an untouched window still closes unasked.
        Using answers As New DialogAnswerer()
            _recipe.Close()
            Assert.That(answers.Shown, [Is].Empty)
        End Using
        Assert.That(_shell.MdiChildren, [Is].Empty)
        _shell.NewRecipeToolStripButton.PerformClick()
        Assert.That(_shell.MdiChildren.Length, [Is].EqualTo(1), "the shell still opens windows")
        ' OnFormClosed stores the recipe under a lost (empty) setting name, and fails there.
        Dim closed As Reflection.MethodInfo = GetType(MainForm).GetMethod("OnFormClosed", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(Object), GetType(FormClosedEventArgs)}, Nothing)
        Dim failure As Exception = Assert.Catch(Sub() closed.Invoke(_shell.ActiveMdiChild, {Nothing, Nothing})).InnerException
        Assert.That(failure, [Is].InstanceOf(Of System.Configuration.SettingsPropertyNotFoundException))
    End Sub

    <Test>
    Public Sub RowIconsAndLabels()
        Using New DialogAnswerer(DialogResult.OK, DialogResult.OK)
            _recipe.txtTitle.Text = "Scones"
            _recipe.txtReference.Text = "SC-1"
            _recipe.SaveToolStripButton.PerformClick()
        End Using
        Assert.That(_recipe.deh.Visible Or _recipe.deg.Visible Or _recipe.dgr.Visible, [Is].False)
        CallPrivate(_recipe, "UpdateLabelVisibility", ChrW(19) & "Milk" & ChrW(19) & "Egg")
        Assert.That(_recipe.dgr.Text, [Is].EqualTo("Milk" & ChrW(19) & "Egg"))
        Assert.That(_recipe.dgr.Visible And _recipe.deg.Visible, [Is].True)

        ' A row's icons pass through CheckRecordExists, whose SQL is lost (an empty literal and the id).
        Pick(_recipe.AddToolStripButton, "Flour")
        Dim failure As Exception = Assert.Catch(Sub() CallPrivate(_recipe, "ResetGridRows")).InnerException
        Assert.That(failure.StackTrace, Does.Contain("CheckRecordExists"))
    End Sub

    <Test>
    Public Sub StatusTextsGoToTheShellAndTheToolStripIsMerged()
        Dim enter As Reflection.MethodInfo = GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        enter.Invoke(_recipe.txtRevision, {EventArgs.Empty})
        Assert.That(StatusText(), [Is].EqualTo(Placeholder.DecodeText("zQKZM" & ChrW(31) & "^" & ChrW(31) & "MZIVLVPQ" & ChrW(31) & "QJR]ZM" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ")))
        enter.Invoke(_recipe.txtAdjustedTotal, {EventArgs.Empty})
        Assert.That(StatusText(), [Is].EqualTo(Placeholder.DecodeText("zQKZM" & ChrW(31) & "YVQVLWZ[" & ChrW(31) & "HZVXWK" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ")))

        Assert.That(_shell.MainToolStrip.Items.Contains(_recipe.AddToolStripButton), [Is].True)
        _shell.NewRecipeToolStripMenuItem.PerformClick()
        Dim second As MainForm = DirectCast(_shell.ActiveMdiChild, MainForm)
        Assert.That(second, [Is].Not.SameAs(_recipe))
        Assert.That(_shell.MainToolStrip.Items.Contains(second.AddToolStripButton), [Is].True)
        Assert.That(_shell.MainToolStrip.Items.Contains(_recipe.AddToolStripButton), [Is].False)
        Assert.That(_recipe.Ig.Items.Contains(_recipe.AddToolStripButton), [Is].True)
    End Sub

    <Test>
    Public Sub CustomReportFilesAreNotFoundUnderTheHiddenPattern()
        Dim folder As String = TestDatabase.Folder
        IO.File.WriteAllText(IO.Path.Combine(folder, Placeholder.DecodeText("|JLKPRmZOPMK") & "01_Costing.mrt"), "")
        AppConstants._licenseKey = folder
        Dim recipe As New MainForm()
        ' The search pattern is hidden text: its wildcard is hidden too, so no report file matches.
        Assert.That(recipe.ReportToolStripButton1.Visible, [Is].False)
        recipe.Dispose()
    End Sub

    <Test, SetCulture("en-GB")>
    Public Sub DeclarationListsTheSavedRecipeShortOrFull()
        Dim pastry As Long = Connections.InsertRecord(0, "Pastry", "", "", "300", "0", "300", "", False, "", False, "", "P", "", "", "", True, "")
        Connections.InsertRecordItem(pastry, 1, "200", False, "", "", "", "", 0D)
        Connections.InsertRecordItem(pastry, 12, "100", False, "", "", "", "", 0D)
        Dim pie As Long = Connections.InsertRecord(0, "Pie", "", "", "400", "0", "400", "", False, "", False, "", "PI", "", "", "", True, "")
        Connections.InsertRecordItem(pie, 13, "100", False, "", "", "", "", 0D)
        Connections.InsertRecordItem(pie, 3, "300", False, "", "", "", "", 0D)
        Using answers As New DialogAnswerer(DialogResult.OK)
            _recipe.DeclarationToolStripButton.PerformClick()
            Assert.That(answers.Shown.Count, [Is].EqualTo(1), "no ingredients")
        End Using
        Pick(_recipe.AddToolStripButton, "Milk, whole")
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & TestDatabase.File("COFIDS") & ";Journal Mode=Default")
            connection.Open()
            Dim command As New Mono.Data.Sqlite.SqliteCommand("UPDATE Food SET RecipeId = " & pastry & " WHERE " & Connections.Column("v{") & " = 13", connection)
            command.ExecuteNonQuery()
        End Using
        _recipe.txtAdjustedTotal.Text = "400"
        _recipe.GetType().GetField("_recordVersion", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(_recipe, pie)
        Using answers As New DialogAnswerer(DialogResult.Yes, DialogResult.OK, DialogResult.No, DialogResult.OK)
            _recipe.DeclarationToolStripButton.PerformClick()
            _recipe.DeclarationToolStripButton.PerformClick()
            Assert.That(answers.Shown(1), Does.EndWith("|Whole milk 75.0%, Tomato sauce 25.0% (Wheat flour, Butter)|Close"))
            Assert.That(answers.Shown(3), Does.EndWith("|Whole milk 75.0%, Tomato sauce 25.0%|Close"))
        End Using
    End Sub

End Class

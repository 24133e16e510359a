''' <summary>
''' The limits report and the traffic-light label, from the program's start: a recipe of 100 g
''' Cheddar and 300 g potato, 320 g once made, in 200 g portions, against the seed databases.
''' Per 100 g: fat 11.09 g (amber), saturates 6.78 g (red), sugars 0.59 g (green), salt 0.58 g
''' (amber), 200 kcal; per portion fat 22.19 g is red (above FatRedPortion, 21 g).
''' </summary>
<TestFixture, SetCulture("en-GB")>
Public Class ReportTests

    Private Shared ReadOnly Green As Color = ColorTranslator.FromOle(RGB(127, 186, 0))
    Private Shared ReadOnly Amber As Color = ColorTranslator.FromOle(RGB(239, 178, 45))
    Private Shared ReadOnly Red As Color = ColorTranslator.FromOle(RGB(239, 43, 45))
    Private Shared ReadOnly White As Color = ColorTranslator.FromOle(RGB(255, 255, 255))

    Private _shell As MainContainer
    Private _recipe As MainForm

    <SetUp>
    Public Sub OpenTheProgram()
        TestDatabase.Reset()
        My.MySettings.Default.OverRideTrafficLights = False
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
        My.MySettings.Default.OverRideTrafficLights = False
        Using New DialogAnswerer(DialogResult.No, DialogResult.No, DialogResult.No, DialogResult.No)
            _shell.Close()
        End Using
    End Sub

#Region " Helpers "

    ''' <summary>Picks the foods in the picker the Add button opens.</summary>
    Private Sub AddFoods(ByVal ParamArray names() As String)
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
        _recipe.AddToolStripButton.PerformClick()
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' The recipe, saved. The report asks to save it first, and that save stops where ValidateInput
    ''' writes the items' columns under lost (empty) names, after the recipe's own row is written;
    ''' what the save leaves undone (clearing the unsaved-changes flag) is done here.
    ''' </summary>
    Private Sub MakeSavedRecipe()
        AddFoods("Cheddar", "Potatoes")
        _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 0).Value = 100
        _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 1).Value = 300
        _recipe.txtTaxAmount.Text = "20"
        _recipe.txtServingSize.Text = "200"
        _recipe.txtTitle.Text = "Cheese potatoes"
        _recipe.txtReference.Text = "CP-1"
        Using New DialogAnswerer(DialogResult.Yes)
            Dim failure As Exception = Assert.Catch(Sub() _recipe.LimitsToolStripButton.PerformClick())
            Assert.That(failure.StackTrace, Does.Contain("ValidateInput"))
        End Using
        Assert.That(ReportWindows(), [Is].Empty)
        _recipe.GetType().GetField("_hasUnsavedChanges", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(_recipe, False)
    End Sub

    Private Function ReportWindow(ByVal name As String) As ChildReportForm
        Return ReportWindows().Single(Function(r) r.ReportNameLabel.Text = name)
    End Function

    Private Function ReportWindows() As List(Of ChildReportForm)
        Return _shell.MdiChildren.OfType(Of ChildReportForm)().ToList()
    End Function

    Private Shared Function Column(ByVal report As ChildReportForm, ByVal index As Integer) As String()
        Return report.ResultsGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function

    Private Shared Function Colours(ByVal report As ChildReportForm, ByVal index As Integer) As Color()
        Return report.ResultsGrid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(index).Style.BackColor).ToArray()
    End Function

    Private Function OpenLabel() As NutritionForm
        _recipe.LimitsToolStripButton.PerformClick()
        ReportWindow(Placeholder.DecodeText("sVRVKL")).TrafficLightButton.PerformClick()
        Application.DoEvents()
        Return _shell.MdiChildren.OfType(Of NutritionForm)().Single()
    End Function

    Private Shared Function SaveButton(ByVal parent As Control) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = "Save" Then Return DirectCast(child, Button)
            Dim found As Button = SaveButton(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Shared Function InDocuments(ByVal name As String) As String
        Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), name)
    End Function

#End Region

    <Test>
    Public Sub LimitsReportShowsTheSavedRecipesResults()
        MakeSavedRecipe()
        _recipe.LimitsToolStripButton.PerformClick()
        Dim report As ChildReportForm = ReportWindow(Placeholder.DecodeText("sVRVKL"))
        Assert.That(report.Text, [Is].EqualTo(Placeholder.DecodeText("mZOPMK" & ChrW(31) & "sVRVKL" & ChrW(31)) & "Cheese potatoes"))
        Assert.That(Column(report, 1), [Is].EqualTo({"11.1 g", "6.8 g", "0.6 g", "0.6 g", "200 kcal"}))
        Assert.That(Column(report, 3), [Is].EqualTo({"22.2 g", "13.6 g", "1.2 g", "1.2 g", "401 kcal"}))
        Assert.That(Column(report, 4), [Is].EqualTo({"32%", "68%", "1%", "19%", "20%"}))
        Assert.That(Colours(report, 1), [Is].EqualTo({Amber, Red, Green, Amber, White}))
        Assert.That(Colours(report, 3), [Is].EqualTo({Red, Red, Green, Amber, White}))
    End Sub

    <Test>
    Public Sub LimitsReportOfARecipeWithNoFinishedWeightIsZero()
        MakeSavedRecipe()
        ' A 100 % loss: the Percentage field entered, typed into and left.
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(Control).GetMethod("OnEnter", flags).Invoke(_recipe.txtTaxAmount, {EventArgs.Empty})
        _recipe.txtTaxAmount.Text = "100"
        GetType(Control).GetMethod("OnValidating", flags).Invoke(_recipe.txtTaxAmount, {New System.ComponentModel.CancelEventArgs()})
        _recipe.GetType().GetField("_hasUnsavedChanges", flags).SetValue(_recipe, False)
        _recipe.LimitsToolStripButton.PerformClick()
        Dim report As ChildReportForm = ReportWindow(Placeholder.DecodeText("sVRVKL"))
        Assert.That(Column(report, 1), [Is].EqualTo({"0.0 g", "0.0 g", "0.0 g", "0.0 g", "0 kcal"}))
        Assert.That(Column(report, 3), [Is].EqualTo(Column(report, 1)))
    End Sub

    <Test>
    Public Sub LimitsReportReturnsEarly()
        Dim shown As New List(Of String)
        Using answers As New DialogAnswerer(DialogResult.OK, DialogResult.OK)
            _recipe.LimitsToolStripButton.PerformClick()
            _recipe.txtServingSize.Text = "200"
            _recipe.LimitsToolStripButton.PerformClick()
            shown.AddRange(answers.Shown)
        End Using
        AddFoods("Cheddar")
        Using answers As New DialogAnswerer(DialogResult.Cancel, DialogResult.No)
            _recipe.LimitsToolStripButton.PerformClick()
            _recipe.dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), 0).Value = 100
            _recipe.LimitsToolStripButton.PerformClick()
            shown.AddRange(answers.Shown)
        End Using
        Assert.That(shown.Count, [Is].EqualTo(4))
        Assert.That(shown(0), Does.StartWith(Placeholder.DecodeText("rVLLVQX" & ChrW(31) & "oPMKVPQ" & ChrW(31) & "lVEZ")), "no portion size")
        Assert.That(shown(1), [Is].EqualTo("|OK"), "no ingredients (its caption is lost)")
        Assert.That(shown(2), Does.StartWith(Placeholder.DecodeText("nJ^QKVKF" & ChrW(31) & "h^MQVQX")), "no quantity, cancelled")
        Assert.That(shown(3), Does.StartWith(Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "qPK" & ChrW(31) & "l^IZ[")), "not saved, not continued")
        Assert.That(ReportWindows(), [Is].Empty)
    End Sub

    <Test>
    Public Sub OverrideSettingTakesTheColoursOffCustomReportsOnly()
        MakeSavedRecipe()
        My.MySettings.Default.OverRideTrafficLights = True
        _recipe.ReportToolStripButton1.ToolTipText = "CustomReport01_Costing"
        _recipe.ReportToolStripButton1.Visible = True
        _recipe.ReportToolStripButton1.PerformClick()
        _recipe.LimitsToolStripButton.PerformClick()
        Assert.That(Colours(ReportWindow("CustomReport01_Costing"), 3), [Is].EqualTo({White, White, White, White, White}))
        Assert.That(Colours(ReportWindow(Placeholder.DecodeText("sVRVKL")), 3), [Is].EqualTo({Red, Red, Green, Amber, White}))
    End Sub

    <Test>
    Public Sub TrafficLightLabelShowsThePortionsValuesInTheLimitsColours()
        MakeSavedRecipe()
        Dim label As NutritionForm = OpenLabel()
        Assert.That({label.FatValueBox.Text, label.SaturatesValueBox.Text, label.SugarsValueBox.Text, label.SaltValueBox.Text, label.CaloriesValueBox.Text},
                    [Is].EqualTo({"22.2 g" & vbCrLf & "32%", "13.6 g" & vbCrLf & "68%", "1.2 g" & vbCrLf & "1%", "1.2 g" & vbCrLf & "19%", "1,676 kJ" & vbCrLf & "401 kcal" & vbCrLf & "20%"}))
        Assert.That({label.FatBox.BackColor, label.SaturatesValueBox.BackColor, label.SugarsValueBox.BackColor, label.SaltValueBox.BackColor, label.CaloriesValueBox.BackColor},
                    [Is].EqualTo({Red, Red, Green, Amber, White}))
        Assert.That(_shell.MainToolStrip.Items.Contains(label.PrintButton), [Is].True, "its tool strip merged into the shell's")
    End Sub

    <Test>
    Public Sub PrintSaveAndExportEachLeaveTheirFile()
        MakeSavedRecipe()
        Dim label As NutritionForm = OpenLabel()
        Dim printed As String = InDocuments("TrafficLightLabel.png")
        Dim exported As String = InDocuments("Document1.txt")
        Dim saved As String = InDocuments(label.Text & Placeholder.DecodeText(ChrW(&H11) & "MKY") & ".rtf")
        Try
            label.PrintButton.PerformClick()
            Using image As New Bitmap(printed)
                Assert.That(image.Size, [Is].EqualTo(label.ClientSize))
            End Using

            ' The save dialog is answered with its own Save button, as a user would.
            Dim timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If dialog Is Nothing Then Return
                                       timer.Stop()
                                       SaveButton(dialog).PerformClick()
                                   End Sub
            timer.Start()
            label.SaveToFileButton.PerformClick()
            Assert.That(IO.File.ReadAllText(saved), Does.Contain("22.2 g"))
            ' A second save writes the summary once more, not after the first.
            IO.File.Delete(saved)
            timer.Start()
            label.SaveToFileButton.PerformClick()
            timer.Dispose()
            Assert.That(IO.File.ReadAllText(saved).Split({"22.2 g"}, StringSplitOptions.None).Length, [Is].EqualTo(2))

            label.ExportToWordButton.PerformClick()
            Dim typed As String = IO.File.ReadAllText(exported)
            Assert.That(typed, Does.StartWith(label.Text))
            Assert.That(typed, Does.Contain(label.SaturatesValueBox.Text).And.Contain(label.CaloriesValueBox.Text))
        Finally
            For Each file As String In {printed, exported, saved}
                IO.File.Delete(file)
            Next
        End Try
    End Sub

End Class

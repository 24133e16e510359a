''' <summary>The food list editor, opened from the shell's File menu, edits through its grid's handler.</summary>
<TestFixture>
Public Class FoodListTests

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
        _shell.Close()
    End Sub

    ''' <summary>Closes any open editor and opens a new one from the menu.</summary>
    Private Function Reopen() As GridEditorForm
        For Each child As GridEditorForm In _shell.MdiChildren.OfType(Of GridEditorForm)().ToList()
            child.Close()
        Next
        _shell.FoodListToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return _shell.MdiChildren.OfType(Of GridEditorForm)().Single()
    End Function

    Private Shared Function Cell(ByVal editor As GridEditorForm, ByVal literal As String, ByVal id As Long) As DataGridViewCell
        Dim row As DataGridViewRow = editor.dka.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CLng(r.Cells(Placeholder.DecodeText("v{")).Value) = id)
        Return row.Cells(Placeholder.DecodeText(literal))
    End Function

    ''' <summary>Types (or ticks) a value into the food's cell and leaves the cell.</summary>
    Private Shared Sub Edit(ByVal editor As GridEditorForm, ByVal literal As String, ByVal id As Long, ByVal value As Object)
        Dim target As DataGridViewCell = Cell(editor, literal, id)
        editor.dka.CurrentCell = target
        editor.dka.BeginEdit(True)
        If TypeOf target Is DataGridViewCheckBoxCell Then
            DirectCast(target, IDataGridViewEditingCell).EditingCellFormattedValue = value
            editor.dka.NotifyCurrentCellDirty(True)
        Else
            editor.dka.EditingControl.Text = CStr(value)
        End If
        editor.dka.EndEdit()
    End Sub

    <Test>
    Public Sub EachEditableColumnIsReadBackAfterReopening()
        Dim editor As GridEditorForm = Reopen()
        Assert.That(Cell(editor, "yPP[q^RZ", 4).Value, [Is].EqualTo("Cheese, Cheddar"))
        Edit(editor, "vQXMZ[VZQK{Z\S^M^KVPQq^RZ", 4, "Mature Cheddar")
        Edit(editor, "jLZMmZYZMZQ\Z", 4, "CH-9")
        Edit(editor, "yiqoZM\ZQK^XZ", 4, "12.5")
        editor = Reopen()
        Assert.That(Cell(editor, "vQXMZ[VZQK{Z\S^M^KVPQq^RZ", 4).Value, [Is].EqualTo("Mature Cheddar"))
        Assert.That(Cell(editor, "jLZMmZYZMZQ\Z", 4).Value, [Is].EqualTo("CH-9"))
        Assert.That(CDec(Cell(editor, "yiqoZM\ZQK^XZ", 4).Value), [Is].EqualTo(12.5D))
    End Sub

    <Test>
    Public Sub SettingOneFlagClearsTheOtherTwoInTheDatabase()
        Dim flags() As String = {"|PQK^VQLyMJVK~Q[iZXZK^]SZ", "|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ", "|PQK^VQLqJKL"}
        Edit(Reopen(), flags(2), 2, True)
        For Each flag As String In flags
            Edit(Reopen(), flag, 2, True)
            Dim editor As GridEditorForm = Reopen()
            Assert.That(flags.Select(Function(f) CBool(Cell(editor, f, 2).Value)), [Is].EqualTo(flags.Select(Function(f) f = flag)), flag)
            Assert.That(Cell(editor, flag, 3).Value, [Is].EqualTo(DBNull.Value), "another food keeps its flags")
        Next
    End Sub

    <Test>
    Public Sub NonNumericCostIsLeftUnsaved()
        Connections.jxa(2.5D, 1)
        Edit(Reopen(), "|PLKoZMtVSP", 1, "cheap")
        Assert.That(CDec(Cell(Reopen(), "|PLKoZMtVSP", 1).Value), [Is].EqualTo(2.5D))
    End Sub

End Class

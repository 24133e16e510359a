Namespace ___zalroto
Partial Public NotInheritable Class MainForm
    Inherits Form

    Friend WithEvents dgq As DialogForm
    Friend WithEvents dgu As OptionsDialog

    Private _inValueChanged As Boolean
    Private ReadOnly _enteredFields As New List(Of Control)

    ''' <summary>A new, empty recipe window, with a button for each custom report of the reports folder.</summary>
    Public Sub New()
        InitializeComponent()
        RefreshFileButtons()
    End Sub

#Region " Handlers "

    ''' <summary>
    ''' Hands the grid's CellValueChanged on to OnGridValueChanged. Mono raises the event again for
    ''' every value the handler sets, even an unchanged one, where .NET does not: the raises nested
    ''' in the handler's own work are not handed on, so that it ends as it does under .NET.
    ''' </summary>
    Private Sub OnItemValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        If _inValueChanged Then Return
        _inValueChanged = True
        Try
            OnGridValueChanged(sender, e)
        Finally
            _inValueChanged = False
        End Try
    End Sub

    ''' <summary>
    ''' Mono parses an entered value to the type of the cell's current value, and a quantity starts
    ''' as the Integer 0 (OnFoodChosen, ValidateGridRows), which refuses 12.5: as its edit begins, a
    ''' quantity is held as a Double. Only its type changes, so the change is not handed on.
    ''' </summary>
    Private Sub OnItemBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
        Dim cell As DataGridViewCell = dgvItems.Item(e.ColumnIndex, e.RowIndex)
        If cell.OwningColumn.Name <> Placeholder.DecodeText("nJ^QKVKF") OrElse TypeOf cell.Value Is Double Then Return
        _inValueChanged = True
        cell.Value = Val(CStr(cell.Value & ""))
        _inValueChanged = False
    End Sub

    ''' <summary>
    ''' Mono validates every field of the window as it closes (Form.WmClose calls ValidateChildren),
    ''' where .NET validates only the field whose focus is leaving: the two Validating handlers, which
    ''' mark the recipe changed, are handed a field only when it was entered since it was last
    ''' validated, so that closing asks to save only as it does under .NET.
    ''' </summary>
    Private Sub OnFieldEnter(ByVal sender As Object, ByVal e As EventArgs)
        If Not _enteredFields.Contains(DirectCast(sender, Control)) Then _enteredFields.Add(DirectCast(sender, Control))
    End Sub

    Private Sub OnFieldValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not _enteredFields.Remove(DirectCast(sender, Control)) Then Return
        If sender Is txtTaxAmount Then
            HandleFormClosing(sender, e)
        Else
            ValidateAndClose(sender, e)
        End If
        If e.Cancel Then _enteredFields.Add(DirectCast(sender, Control))
    End Sub

    ''' <summary>
    ''' Hands FormClosed on to OnFormClosed, which stores the recipe under a setting whose name is
    ''' lost (an empty literal) and so raises SettingsPropertyNotFoundException. Under Mono that
    ''' exception, escaping the window's close half-way, leaves the shell's MDI client and every later
    ''' dialog of the program broken; it is caught here, so that only the store is lost.
    ''' </summary>
    Private Sub OnWindowClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Try
            OnFormClosed(sender, e)
        Catch ex As System.Configuration.SettingsPropertyNotFoundException
        End Try
    End Sub

    Private Sub OnReplaceClick(ByVal sender As Object, ByVal e As EventArgs)
        If dgvItems.CurrentRow Is Nothing Then
            MessageBox.Show(Placeholder.DecodeText("oSZ^LZ" & ChrW(31) & "LZSZ\K" & ChrW(31) & "^" & ChrW(31) & "I^SV[" & ChrW(31) & "vQXMZ[VZQK" & ChrW(17)), Placeholder.DecodeText("qP" & ChrW(31) & "vQXMZ[VZQK" & ChrW(31) & "lZSZ\KZ["), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ShowDetails(True)
    End Sub

    Private Sub OnDeclarationClick(ByVal sender As Object, ByVal e As EventArgs)
        ShowOptionsDialog()
    End Sub

    ''' <summary>A custom report button opens the report of the file RefreshFileButtons gave it.</summary>
    Private Sub OnReportClick(ByVal sender As Object, ByVal e As EventArgs)
        OpenChildForm(DirectCast(sender, ToolStripButton).ToolTipText)
    End Sub

    ''' <summary>
    ''' The food chosen in the picker: a new row of the recipe, or in replace mode the food of the
    ''' current row (its quantity kept).
    ''' </summary>
    Private Sub OnFoodChosen(ByVal sender As Object, ByVal e As FoodItemEventArgs) Handles dgq.FoodChosen
        Dim rowIndex As Integer
        If e.ProteinSelectionAllowed AndAlso dgvItems.CurrentRow IsNot Nothing Then
            rowIndex = dgvItems.CurrentRow.Index
        Else
            rowIndex = dgvItems.Rows.Add()
            dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), rowIndex).Value = 0
            dgvItems.Item(Placeholder.DecodeText("njv{"), rowIndex).Value = False
            dgvItems.Item(Placeholder.DecodeText("v\PQL"), rowIndex).Value = My.Resources.blank
        End If
        dgvItems.Item(Placeholder.DecodeText("v["), rowIndex).Value = e.ID
        dgvItems.Item(Placeholder.DecodeText("yPP[q^RZ"), rowIndex).Value = e.FoodName
        Dim food As Object() = ReadFood(e.ID)
        dgvItems.Item(Placeholder.DecodeText("pMVXVQ^Sh^KZM"), rowIndex).Value = food(0)
        dgvItems.Item(Placeholder.DecodeText("|PLKoZMtVSP"), rowIndex).Value = food(1)
        dgvItems.CurrentCell = dgvItems.Item(Placeholder.DecodeText("nJ^QKVKF"), rowIndex)
        _hasUnsavedChanges = True
    End Sub

#End Region

#Region " Members "

    ''' <summary>True when an ingredient of the recipe has no quantity.</summary>
    Private Function HasQuantityWarnings() As Boolean
        For Each row As DataGridViewRow In dgvItems.Rows
            If Val(CStr(row.Cells(Placeholder.DecodeText("nJ^QKVKF")).Value & "")) = 0 Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>True when another saved recipe has this title, revision and reference.</summary>
    Private Function RecordExists() As Boolean
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.RecipeConnectionString)
        connection.Open()
        Try
            Dim command As New System.Data.OleDb.OleDbCommand("SELECT ID FROM Recipes WHERE Title = ? AND Revision = ? AND Reference = ? AND ID <> ?", connection)
            command.Parameters.AddWithValue("?", txtTitle.Text)
            command.Parameters.AddWithValue("?", txtRevision.Text)
            command.Parameters.AddWithValue("?", txtReference.Text)
            command.Parameters.AddWithValue("?", _recordVersion)
            Return command.ExecuteScalar() IsNot Nothing
        Finally
            connection.Close()
        End Try
    End Function

    ''' <summary>The quantity cells of the ingredients without a quantity are marked.</summary>
    Private Sub iaz()
        For Each row As DataGridViewRow In dgvItems.Rows
            Dim cell As DataGridViewCell = row.Cells(Placeholder.DecodeText("nJ^QKVKF"))
            If Val(CStr(cell.Value & "")) = 0 Then
                cell.Style.BackColor = Color.MistyRose
            Else
                cell.Style.BackColor = Color.Empty
            End If
        Next
    End Sub

    ''' <summary>The recipe's value: the sum of its rows' values.</summary>
    Private Sub ibs()
        Dim total As Decimal = 0D
        For Each row As DataGridViewRow In dgvItems.Rows
            total += CDec(Val(CStr(row.Cells(Placeholder.DecodeText("i^SJZ")).Value & "")))
        Next
        ValueLabel.Text = Placeholder.DecodeText("i^SJZ") & " " & FormatNumber(total, 2)
    End Sub

    ''' <summary>After the adjusted total or its percentage was entered, the summary follows it.</summary>
    Private Sub ibr()
        UpdateSummaryLabels()
    End Sub

    ''' <summary>The number of ingredients and of portions (adjusted total over serving size).</summary>
    Private Sub UpdateSummaryLabels()
        Dim portions As String = "-"
        If Val(txtServingSize.Text) > 0 Then
            portions = FormatNumber(Val(txtAdjustedTotal.Text) / Val(txtServingSize.Text), 1)
        End If
        SummaryLabel.Text = dgvItems.Rows.Count & " ingredients, " & portions & " portions"
    End Sub

    ''' <summary>
    ''' Sums the recipe's nutrients from its ingredients' COFIDS values per 100 g by their quantities.
    ''' _dataSource gets the recipe's totals, which ReservedModuleB.kaz scales by the adjusted total it
    ''' is passed: Weight the ingredients' weight (g), Energy kcal, PL fat, TC total sugars, Sat
    ''' saturates, Mono monounsaturates, Poly polyunsaturates (g) and Odd salt (g, sodium x 2.5).
    ''' The only call passes False for both flags and discards values; what the flags switched is not
    ''' known and they switch nothing here, and values is left as it is.
    ''' </summary>
    Private Sub ApplyNutritionValues(ByVal firstFlag As Boolean, ByVal secondFlag As Boolean, ByRef values As Connections.NutritionValues)
        Dim sums(6) As Decimal
        Dim grams As Decimal
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
        _dataSource = New Connections.NutrientAmounts
        connection.Open()
        Try
            For Each row As DataGridViewRow In dgvItems.Rows
                grams = CDec(Val(CStr(row.Cells(Placeholder.DecodeText("nJ^QKVKF")).Value & "")))
                _dataSource.Weight += grams
                Dim per100g As Decimal() = ReadNutrients(connection, CLng(row.Cells(Placeholder.DecodeText("v[")).Value))
                For i As Integer = 0 To 6
                    sums(i) += per100g(i) * grams / 100D
                Next
            Next
        Finally
            connection.Close()
        End Try
        _dataSource.Energy = sums(0)
        _dataSource.PL = sums(1)
        _dataSource.TC = sums(2)
        _dataSource.Sat = sums(3)
        _dataSource.Mono = sums(4)
        _dataSource.Poly = sums(5)
        _dataSource.Odd = sums(6)
    End Sub

    ''' <summary>A food's energy, fat, sugars, saturates, mono- and polyunsaturates and salt per 100 g.</summary>
    Private Shared Function ReadNutrients(ByVal connection As System.Data.OleDb.OleDbConnection, ByVal id As Long) As Decimal()
        Dim result(6) As Decimal
        Dim command As New System.Data.OleDb.OleDbCommand("SELECT KCALSValue, FATValue, TOTSUGValue, SATFODValue, MONOFODValue, POLYFODValue FROM Proximates WHERE FoodId = ?", connection)
        command.Parameters.AddWithValue("?", id)
        Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
        If reader.Read() Then
            Dim names() As String = {"KCALSValue", "FATValue", "TOTSUGValue", "SATFODValue", "MONOFODValue", "POLYFODValue"}
            For i As Integer = 0 To 5
                result(i) = CDec(Val(CStr(reader(names(i)) & "")))
            Next
        End If
        reader.Close()
        command = New System.Data.OleDb.OleDbCommand("SELECT NAValue FROM Inorganics WHERE FoodId = ?", connection)
        command.Parameters.AddWithValue("?", id)
        reader = command.ExecuteReader(CommandBehavior.Default)
        If reader.Read() Then
            result(6) = CDec(Val(CStr(reader("NAValue") & ""))) * 2.5D / 1000D
        End If
        reader.Close()
        Return result
    End Function

    ''' <summary>A food's original water (per 100 g) and cost per kilo.</summary>
    Private Shared Function ReadFood(ByVal id As Long) As Object()
        Dim result() As Object = {0, 0}
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
        connection.Open()
        Try
            Dim command As New System.Data.OleDb.OleDbCommand("SELECT WATERValue FROM Proximates WHERE FoodId = ?", connection)
            command.Parameters.AddWithValue("?", id)
            Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
            If reader.Read() Then result(0) = Val(CStr(reader("WATERValue") & ""))
            reader.Close()
            command = New System.Data.OleDb.OleDbCommand("SELECT " & Connections.Column("|PLKoZMtVSP") & " FROM Food WHERE " & Connections.Column("v{") & " = ?", connection)
            command.Parameters.AddWithValue("?", id)
            reader = command.ExecuteReader(CommandBehavior.Default)
            If reader.Read() Then result(1) = Val(CStr(reader(Placeholder.DecodeText("|PLKoZMtVSP")) & ""))
            reader.Close()
        Finally
            connection.Close()
        End Try
        Return result
    End Function

#End Region

End Class
End Namespace

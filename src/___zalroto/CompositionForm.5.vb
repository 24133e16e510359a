' Two kinds of grid handlers live here, plus a save routine. The cancel handlers let edits through
' only in column index 1. The OnCellState handlers each set one form flag and then pass the chosen
' cell's text, with its grid, to ZoomID. PopulateGrid reads eleven fixed rows of column 1 in
' dgvInformation, shortens long text and passes everything to Connections.SaveCompositionInfo. It
' clears _isLoading only once that call has returned.
Namespace ___zalroto
Partial Class CompositionForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any ColumnIndex other than 1 sets Cancel, so only the second column can be edited. For
    ''' example, a cell in column 0 or 2 is refused, while column 1 passes through untouched.
    ''' </summary>
    Private Sub HandleCellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The flag is set before ZoomID runs, so it is already true during that call. The cell is read
    ''' from the same grid that is passed to ZoomID, and CStr converts its value to text.
    ''' </summary>
    Private Sub OnCellStateV(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isThirdGridReady = True
        ZoomID(CStr(dgvProximates.Item(e.ColumnIndex, e.RowIndex).Value), dgvProximates)
    End Sub

    ''' <summary>
    ''' This handler only sets _gridReady and makes no ZoomID call, unlike the other OnCellState
    ''' handlers here.
    ''' </summary>
    Private Sub OnCellStateK(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _gridReady = True
    End Sub

    ''' <summary>
    ''' This applies the same rule as HandleCellBeginEdit: event args whose ColumnIndex is not 1 are
    ''' cancelled.
    ''' </summary>
    Private Sub HandleCellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' This repeats the OnCellStateV pattern with its own flag and grid. The index pair and the
    ''' grid argument both refer to dgvInorganics, so ZoomID gets the value together with the grid
    ''' it came from.
    ''' </summary>
    Private Sub OnCellStateW(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isEditing = True
        ZoomID(CStr(dgvInorganics.Item(e.ColumnIndex, e.RowIndex).Value), dgvInorganics)
    End Sub

    Private Sub HandleCellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateI(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isBusy = True
        ZoomID(CStr(dgvVitamins.Item(e.ColumnIndex, e.RowIndex).Value), dgvVitamins)
    End Sub

    Private Sub HandleCellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateJ(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isSelecting = True
        ZoomID(CStr(dgvVitaminFractions.Item(e.ColumnIndex, e.RowIndex).Value), dgvVitaminFractions)
    End Sub

    Private Sub HandleRowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Like the handlers above, this sets its flag first and then calls ZoomID with a cell read
    ''' from the same grid it passes.
    ''' </summary>
    Private Sub OnCellStateC(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isPrimaryGridLocked = True
        ZoomID(CStr(dgvSFAper100gFood.Item(e.ColumnIndex, e.RowIndex).Value), dgvSFAper100gFood)
    End Sub

    Private Sub HandleRowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateU(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isChanged = True
        ZoomID(CStr(dgvMUFAper100gFood.Item(e.ColumnIndex, e.RowIndex).Value), dgvMUFAper100gFood)
    End Sub

    Private Sub HandleCellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateX(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isFifthGridReady = True
        ZoomID(CStr(dgvPUFAper100gFood.Item(e.ColumnIndex, e.RowIndex).Value), dgvPUFAper100gFood)
    End Sub

    Private Sub HandleCellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateQ(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isHeaderFlagged = True
        ZoomID(CStr(dgvOFAper100gFood.Item(e.ColumnIndex, e.RowIndex).Value), dgvOFAper100gFood)
    End Sub

    Private Sub HandleRowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateT(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isFooterFlagged = True
        ZoomID(CStr(dgvPhytosterols.Item(e.ColumnIndex, e.RowIndex).Value), dgvPhytosterols)
    End Sub

    Private Sub HandleCellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub OnCellStateR(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _isExporting = True
        ZoomID(CStr(dgvOrganicAcids.Item(e.ColumnIndex, e.RowIndex).Value), dgvOrganicAcids)
    End Sub

    Private Sub HandleCellFormat(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        If e.ColumnIndex <> 1 Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' This is the last handler of this kind, covering dgvLabelling. It sets _hasUnsavedChanges
    ''' before the ZoomID call.
    ''' </summary>
    Private Sub OnCellStateE(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        _hasUnsavedChanges = True
        ZoomID(CStr(dgvLabelling.Item(e.ColumnIndex, e.RowIndex).Value), dgvLabelling)
    End Sub

    ''' <summary>
    ''' Rows 0 to 10 of column 1 are read by fixed position. The grid must already hold at least
    ''' eleven rows in this order, or Item throws before anything is saved.
    ''' </summary>
    Friend Sub PopulateGrid()
        Dim grid As System.Windows.Forms.DataGridView = dgvInformation
        Dim value0 As String = AppConstants.ToSafeString(grid.Item(1, 0).Value)
        Dim value1 As String = AppConstants.ToSafeString(grid.Item(1, 1).Value)
        Dim value2 As String = AppConstants.ToSafeString(grid.Item(1, 2).Value)
        Dim value3 As String = AppConstants.ToSafeString(grid.Item(1, 3).Value)
        Dim value4 As String = AppConstants.ToSafeString(grid.Item(1, 4).Value)
        Dim value5 As String = AppConstants.ToSafeString(grid.Item(1, 5).Value)
        Dim value6 As String = AppConstants.ToSafeString(grid.Item(1, 6).Value)
        Dim value7 As String = AppConstants.ToSafeString(grid.Item(1, 7).Value)
        ' Row 8 is converted with CBool instead of ToSafeString, and it is the only value not
        ' passed on as text.
        Dim value8 As Boolean = CBool(grid.Item(1, 8).Value)
        Dim value9 As String = AppConstants.ToSafeString(grid.Item(1, 9).Value)
        Dim value10 As String = AppConstants.ToSafeString(grid.Item(1, 10).Value)

        ' Text longer than 255 characters is cut to its first 254. For example, a 300-character
        ' value becomes 254 characters long, while a value of exactly 255 characters is kept
        ' whole. value6, value7 and value8 are not shortened by any of these checks.
        If Len(value0) > 255 Then
            value0 = value0.Substring(0, 254)
        End If
        If Len(value1) > 255 Then
            value1 = value1.Substring(0, 254)
        End If
        If Len(value2) > 255 Then
            value2 = value2.Substring(0, 254)
        End If
        If Len(value3) > 255 Then
            value3 = value3.Substring(0, 254)
        End If
        If Len(value4) > 255 Then
            value4 = value4.Substring(0, 254)
        End If
        If Len(value5) > 255 Then
            value5 = value5.Substring(0, 254)
        End If
        If Len(value9) > 255 Then
            value9 = value9.Substring(0, 254)
        End If
        If Len(value10) > 255 Then
            value10 = value10.Substring(0, 254)
        End If

        ' LastModifiedTicks comes first, and the eleven values follow in row order, from 0 through
        ' 10.
        Connections.SaveCompositionInfo(LastModifiedTicks, value0, value1, value2, value3, value4, value5, value6, value7, value8, value9, value10)
        grid = Nothing
        ' This line runs only if the save call returns normally. If SaveCompositionInfo throws,
        ' _isLoading keeps its previous value.
        _isLoading = False
    End Sub
End Class
End Namespace

' Manages an editable item grid on an MDI form, recomputing a derived cell value whenever a grid
' value changes and refreshing dependent fields. It can open a modal dialog in add or replace
' mode, and it opens an editor form built from the current grid row whenever a cell is activated.
' On save, it commits any pending edit, collects the first-column values of all rows and hands
' them with several totals to a new composition form. The two fields hold state shared between
' these steps: grid edits set the unsaved flag, and a zero version makes saving ask for
' confirmation and validation first.
Namespace ___zalroto
Partial Public NotInheritable Class MainForm
  Inherits Form

  Private _hasUnsavedChanges As Boolean
  ''' <summary>
  ''' Zero marks a record that needs the save confirmation and the ValidateInput check; any other
  ''' value skips both, leaving isValid True.
  ''' </summary>
  Private _recordVersion As Long

  ''' <summary>
  ''' replaceMode goes to dgq.cJK; in replace mode the title also includes the current row's value
  ''' from a named column, so a current row must exist.
  ''' </summary>
  Friend Sub ShowDetails(Optional ByVal replaceMode As Boolean = False)
    dgq = New DialogForm
    dgq.cJK = replaceMode
    If replaceMode Then
      dgq.Text = Placeholder.DecodeText("lZSZ\K" & ChrW(31) & "vQXMZ[VZQK" & ChrW(31) & "KP" & ChrW(31) & "MZOS^\Z" & ChrW(31)) &
        dgvItems.Item(Placeholder.DecodeText("yPP[q^RZ"), dgvItems.CurrentRow.Index).Value
      dgq.cKa.Text =
        Placeholder.DecodeText("{PJ]SZ" & ChrW(31) & "\SV\T" & ChrW(31) & "^Q" & ChrW(31) & "VQXMZ[VZQK" & ChrW(31) & "KP" & ChrW(31) & "JLZ" & ChrW(31) & "^L" & ChrW(31) & "^" & ChrW(31) & "MZOS^\ZRZQK")
    Else
      dgq.Text = Placeholder.DecodeText("lZSZ\K" & ChrW(31) & "vQXMZ[VZQK")
      dgq.cJU.Text = Placeholder.DecodeText(ChrW(25) & "~[[")
    End If
    dgq.ShowDialog(Me)
  End Sub

  ''' <summary>
  ''' Non-numeric cells in column 3 are skipped, so the values 2, "x" and 3.5 give 5.5.
  ''' </summary>
  Private Function SumRowTotals() As Decimal
    Dim total As Decimal = 0D
    For i As Integer = 0 To dgvItems.Rows.Count - 1
      If IsNumeric(dgvItems.Item(3, i).Value) Then
        total += dgvItems.Item(3, i).Value
      End If
    Next
    Return total
  End Function

  Private Sub SaveRecipe()
    Cursor = Cursors.WaitCursor
    Dim ids() As String = {Space(0)}
    Dim answer As DialogResult = DialogResult.Yes
    Dim isValid As Boolean = True
    Dim i As Integer
    ' A cell still being edited is committed first, so the values read below include it; this also
    ' counts as an unsaved change.
    If dgvItems.IsCurrentCellDirty Then
      dgvItems.EndEdit()
      _hasUnsavedChanges = True
    End If
    ' Each early return resets the cursor, which was set to the wait cursor above.
    If dgvItems.RowCount = 0 Then
      MessageBox.Show(Placeholder.DecodeText("kWZ" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "VL" & ChrW(31) & "ZROKF" & ChrW(17)),
                      Placeholder.DecodeText("qP" & ChrW(31) & "[^K^" & ChrW(31) & "KP" & ChrW(31) & "LWPH"),
                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Cursor = Cursors.Default
      Return
    End If
    If _recordVersion = 0 Then
      answer = MessageBox.Show(Placeholder.DecodeText("fPJ" & ChrW(31) & "RJLK" & ChrW(31) & "L^IZ" & ChrW(31) & "KWZ" & ChrW(31) & "mZ\VOZ" & ChrW(31) & "YVMLK" & ChrW(19) & ChrW(31) & "\PQKVQJZ" & ChrW(0)),
                               Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "qPK" & ChrW(31) & "l^IZ["),
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
      If answer <> DialogResult.Yes Then
        Cursor = Cursors.Default
        Return
      End If
      isValid = ValidateInput()
    End If
    If isValid Then
      With dgvItems
        If .Rows.Count > 0 Then
          For i = 0 To .Rows.Count - 1
            ' Each pass grows the array to i + 1 elements; the first pass keeps the initial single
            ' element and overwrites it.
            ReDim Preserve ids(i)
            ids(i) = CStr(.Item(0, i).Value)
          Next
          Dim frm As New CompositionForm
          frm.SelectedIndex = .Rows.Count
          frm.cuf = Join(ids, Placeholder.DecodeText(ChrW(19)))
          frm.TotalAmount = CDec(txtTotal.Text)
          frm.cue = CDec(AppConstants.jzy(txtServingSize.Text))
          frm.Text = Placeholder.DecodeText("kPK^S" & ChrW(31) & "\PQKMV]JKVPQL" & ChrW(31) & "KP" & ChrW(31) & "mZ\VOZ" & ChrW(31) & ChrW(23)) &
            txtReference.Text & Placeholder.DecodeText(ChrW(31)) & txtTitle.Text & Placeholder.DecodeText("") & txtRevision.Text & Placeholder.DecodeText(ChrW(22))
          frm.ctV = CDec(AppConstants.jzy(txtAdjustedTotal.Text))
          frm.ctT = CDec(AppConstants.jzy(txtTaxAmount.Text))
          frm.ctS = det.Checked
          frm.MdiParent = MdiParent
          ' frm receives a reference to this form's grid rather than a separate grid.
          frm.ctU = dgvItems
          frm.ctX = CompositionForm.ViewState.Recipe
          ' Three tab pages are removed by key before the form is shown.
          frm.tabControlInfo.TabPages.RemoveByKey(Placeholder.DecodeText("K^]vQYPMR^KVPQ"))
          frm.tabControlInfo.TabPages.RemoveByKey(Placeholder.DecodeText("K^]y^\KPML"))
          frm.tabControlInfo.TabPages.RemoveByKey(Placeholder.DecodeText("K^]qPKZL"))
          frm.Show()
        End If
      End With
    End If
    Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Builds a separate one-row, four-column grid from the current row of dgvItems, copying columns
  ''' 0 and 2 and one named column into it. The second column gets a fixed decoded value. Fixed
  ''' values (100 and 1) go into the numeric properties. htd is called before the grid is assigned
  ''' and hsn after.
  ''' </summary>
  Private Sub OpenRecipeEditor()
    Cursor = Cursors.WaitCursor
    Dim grid As New DataGridView
    Dim frm As New DataGridForm
    With grid
      .RowCount = 1
      .ColumnCount = 4
      .Columns(0).Name = Placeholder.DecodeText("v{")
      .Columns(1).Name = Placeholder.DecodeText("oZM\ZQK")
      .Columns(2).Name = Placeholder.DecodeText("yPP[q^RZ")
      .Columns(3).Name = Placeholder.DecodeText("pMVXVQ^Sh^KZM")
      .Item(Placeholder.DecodeText("v{"), 0).Value = dgvItems.Item(0, dgvItems.CurrentRow.Index).Value
      .Item(Placeholder.DecodeText("oZM\ZQK"), 0).Value = Placeholder.DecodeText("")
      .Item(Placeholder.DecodeText("yPP[q^RZ"), 0).Value = dgvItems.Item(2, dgvItems.CurrentRow.Index).Value.ToString
      .Item(Placeholder.DecodeText("pMVXVQ^Sh^KZM"), 0).Value = dgvItems.Item(Placeholder.DecodeText("pMVXVQ^Sh^KZM"), dgvItems.CurrentRow.Index).Value
    End With
    frm.Text = Placeholder.DecodeText("Add Recipe") & dgvItems.Item(2, dgvItems.CurrentRow.Index).Value.ToString
    frm.cuf = CStr(dgvItems.Item(0, dgvItems.CurrentRow.Index).Value)
    frm.cgK = 100
    frm.cue = 100
    frm.ctV = 100
    frm.cgN = 1
    frm.MdiParent = MdiParent
    frm.htd(False, False)
    frm.ctU = grid
    frm.hsn()
    frm.Show()
    ' Only the local reference is cleared; the form stays open as an MDI child after Show.
    frm = Nothing
    Cursor = Cursors.Default
  End Sub

  Private Sub OnCellActivated(ByVal sender As Object,
                         ByVal e As DataGridViewCellEventArgs)
    ' Activating any cell opens the editor for the current row; the event arguments are not used.
    OpenRecipeEditor()
  End Sub

  Private Sub OnGridValueChanged(ByVal sender As Object,
                         ByVal e As DataGridViewCellEventArgs)
    With dgvItems
      ' The product of two named columns, divided by 1000, goes into a third; for example, 250 and
      ' 4 give 1.
      .Item(Placeholder.DecodeText("i^SJZ"), e.RowIndex).Value =
        CDbl(AppConstants.jzy(.Item(Placeholder.DecodeText("|PLKoZMtVSP"), e.RowIndex).Value)) *
        CDbl(AppConstants.jzy(.Item(Placeholder.DecodeText("nJ^QKVKF"), e.RowIndex).Value)) / 1000
    End With
    ' Dependent fields and checks are refreshed after the new value is written, so they see it.
    PopulateDetailFields()
    ValidateGridRows()
    iaz()
    ibs()
    _hasUnsavedChanges = True
  End Sub

End Class
End Namespace

' Loads factor values and footnote rows for the records in _idList from an OleDb source into two
' grids, and merges or reverts this form's tool strip into the main container's strip. On close it
' checks seventeen pending-work flags and, after an optional Yes/No prompt, runs a save or report
' routine for each flag that is set. Each loader clears one of those flags once its grid is
' filled, so a fresh load leaves that grid with nothing pending.
#Region "Imports"

Imports System.Data.OleDb
Imports System.Math
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs

#End Region

Namespace ___zalroto
Partial Public NotInheritable Class CompositionForm
    Inherits Form

#Region "Members"

#End Region

#Region "ralreVexGridSetting"

    ''' <summary>
    ''' Gives dgvFactors seven fixed rows, then copies the fields of the records read for _idList
    ''' into column 1.
    ''' </summary>
    Friend Sub LoadDataGridViews()
        Dim rd As OleDbDataReader

        With dgvFactors
            .SuspendLayout()
            .Rows.Clear()
            ' Rows 0 to 6 line up with the seven fields read at each record below, so the row
            ' count and the field order must change together.
            .Rows.Add(7)
            .Item(0, 0).Value = ""
            .Item(0, 1).Value = Placeholder.DecodeText("z[V]SZ" & ChrW(31) & "oMPOPMKVPQ")
            .Item(0, 2).Value = Placeholder.DecodeText("lOZ\VYV\" & ChrW(31) & "xM^IVKF")
            .Item(0, 3).Value = Placeholder.DecodeText("kPK^S" & ChrW(31) & "lPSV[L")
            .Item(0, 4).Value = ""
            .Item(0, 5).Value = ""
            .Item(0, 6).Value = Placeholder.DecodeText("jLZM" & ChrW(31) & "zQKZMZ[")
            ' Row 6 is hidden both here and again after the named column is filled, so its value
            ' is loaded but not shown.
            .Rows(6).Visible = False
            ' The named column holds, for each row, the same field-name text that the reader uses
            ' to fill column 1 of that row.
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 0).Value = Placeholder.DecodeText("yPP[|P[Z")
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 1).Value = Placeholder.DecodeText("z{opm")
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 2).Value = Placeholder.DecodeText("loz|xm~i")
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 3).Value = Placeholder.DecodeText("lps{")
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 4).Value = Placeholder.DecodeText("q|y")
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 5).Value = Placeholder.DecodeText("x|y")
            .Item(Placeholder.DecodeText("y^\KPMLyVZS[q^RZ"), 6).Value = Placeholder.DecodeText("jLZMzQKZMZ[")
            .Rows(6).Visible = False
        End With

        ' _idList is placed inside the IN list and the closing parenthesis is added after it, so
        ' it must already be comma-separated text.
        Dim cmd As String = Placeholder.DecodeText("lzsz|k" & ChrW(31) & "y^\KPML" & ChrW(17) & "yPP[v[" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "yPP[|P[Z" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "z{opm" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "loz|xm~i" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "lps{" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "q|y" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "x|y" & ChrW(19) & ChrW(31) & "y^\KPML" & ChrW(17) & "jLZMzQKZMZ[" & ChrW(31) & "ympr" & ChrW(23) & "y^\KPML" & ChrW(22) & ChrW(31) & "hwzmz" & ChrW(31) & ChrW(23) & ChrW(23) & ChrW(23) & "y^\KPML" & ChrW(17) & "yPP[v[" & ChrW(22) & ChrW(31) & "vq" & ChrW(31) & ChrW(23)) & _idList & ")"

        ' The connection string comes from My.Settings, under the key returned by
        ' Placeholder.DecodeText.
        rd = Connections.ExecuteReader(cmd, CStr(My.Settings(Placeholder.DecodeText("|pyv{l|PQQZ\KVPQlKMVQX"))))

        If rd.HasRows Then
            ' Each record overwrites the same column 1 cells, so if several records match, the
            ' grid shows only the last one read.
            Do While rd.Read()
                With dgvFactors
                    .Item(1, 0).Value = rd.Item(Placeholder.DecodeText("yPP[|P[Z")).ToString
                    .Item(1, 1).Value = rd.Item(Placeholder.DecodeText("z{opm")).ToString
                    .Item(1, 2).Value = rd.Item(Placeholder.DecodeText("loz|xm~i")).ToString
                    .Item(1, 3).Value = rd.Item(Placeholder.DecodeText("lps{")).ToString
                    .Item(1, 4).Value = rd.Item(Placeholder.DecodeText("q|y")).ToString
                    .Item(1, 5).Value = rd.Item(Placeholder.DecodeText("x|y")).ToString
                    .Item(1, 6).Value = rd.Item(Placeholder.DecodeText("jLZMzQKZMZ[")).ToString
                End With
            Loop
        End If

        rd.Close()

        dgvFactors.ResumeLayout()

        ' A fresh load leaves nothing pending for this grid, so closing the form will not run
        ' UpdateGridColumns for it.
        _dataLoaded = False
        _initialized = True
    End Sub

    '-Add Rows
    Friend Sub LoadConfigList()
        ' Fills dgvNotes with one row per footnote joined to its food and food group, limited to
        ' the foods in _idList.
        Dim rd As OleDbDataReader

        With dgvNotes
            .SuspendLayout()
            .Rows.Clear()
        End With

        ' Both joins are LEFT joins, so a footnote whose food or group is missing still gives a
        ' row, with empty text in those cells.
        Dim cmd As String = "SELECT * FROM ([Nutrient_Footnotes] LEFT JOIN [Food] ON [Food]." & Connections.Column("v{") & " = [Nutrient_Footnotes].[FoodId]) LEFT JOIN [Food_Groups] ON [Food_Groups]." & Connections.Column("xMPJO|P[Z") & " = [Food]." & Connections.Column("yPP[xMPJO") & " WHERE [FoodId] IN (" & _idList & ")"

        rd = Connections.ExecuteReader(cmd, CStr(My.Settings(Placeholder.DecodeText("|pyv{l|PQQZ\KVPQlKMVQX"))))

        If rd.HasRows Then
            Do While rd.Read()
                With dgvNotes
                    ' The eight values are added in the order of dgvNotes' columns, and each is
                    ' turned into text by ToString.
                    .Rows.Add(New String() {rd.Item(Placeholder.DecodeText("xMPJOq^RZ")).ToString, rd.Item("FoodCode").ToString, rd.Item(Placeholder.DecodeText("yPP[q^RZ")).ToString, rd.Item(Placeholder.DecodeText("{ZL\MVOKVPQ")).ToString, rd.Item(Placeholder.DecodeText("yPPKQPKZmZYZMZQ\Z")).ToString, rd.Item("FootnoteGroup").ToString, rd.Item(Placeholder.DecodeText("yPPKqPKZ|PQLK^QK")).ToString, rd.Item(Placeholder.DecodeText("qJKMVZQKyPPKqPKZ")).ToString})
                End With
            Loop
        End If

        rd.Close()

        dgvNotes.ResumeLayout()
        ' Clearing _gridReady stops ConfirmAndSave from running SaveRowValues for rows that were
        ' only just loaded.
        _gridReady = False
        _isCommitted = True

    End Sub


#End Region

#Region "ToolStrip"

    ''' <summary>
    ''' Merges this form's tool strip into the main container's strip, so the form's buttons appear
    ''' there.
    ''' </summary>
    Private Sub ApplyToolStripLayout(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolStripManager.Merge(tsComposition, My.Forms.MainContainer.MainToolStrip)
    End Sub

    ''' <summary>
    ''' Undoes every merge into the main strip, putting it back to its own items.
    ''' </summary>
    Private Sub ApplyToolStripVisibility(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToolStripManager.RevertMerge(My.Forms.MainContainer.MainToolStrip)
    End Sub
#End Region

#Region "Private"

    Private Sub HandleFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' All seventeen flags are combined with a non-short-circuit Or. The form is hidden in
        ' every case, whether or not anything was saved.
        If _dataLoaded Or _isLoading Or _isCellClickPending Or _isCellCommitPending Or _isCalculated Or _isThirdGridReady Or _gridReady Or _isEditing Or _isBusy Or _isSelecting Or _isPrimaryGridLocked Or _isChanged Or _isFifthGridReady Or _isHeaderFlagged Or _isFooterFlagged Or _isExporting Or _hasUnsavedChanges Then ConfirmAndSave(True)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' When x is False no prompt is shown and result stays Yes, so every pending routine runs
    ''' without asking.
    ''' </summary>
    Private Sub ConfirmAndSave(Optional ByVal x As Boolean = False)
        Dim result As DialogResult = DialogResult.Yes

        If x Then
            result = MessageBox.Show(Placeholder.DecodeText("{P" & ChrW(31) & "FPJ" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "L^IZ" & ChrW(31) & "FPJM" & ChrW(31) & "\W^QXZL" & ChrW(31) & "KP" & ChrW(31) & "KWZ" & ChrW(31) & "\PROPLVKVPQ" & ChrW(31) & "[^K^" & ChrW(0)), Placeholder.DecodeText("l^IZ" & ChrW(31) & "|W^QXZL"), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End If

        If result = DialogResult.Yes Then
            ' A missing key is taken from cell (1,0) of dgvInformation through
            ' AppConstants.FormatKey before any routine runs.
            If _selectedKey = String.Empty Then
                _selectedKey = AppConstants.FormatKey(CStr(dgvInformation.Item(1, 0).Value))
            End If
            ' The flags are checked in the same order as in HandleFormClosing, and each one runs
            ' only its own routine.
            If _dataLoaded Then UpdateGridColumns()
            If _isLoading Then PopulateGrid()
            If _isCellClickPending Then ReportPrimaryGridError()
            If _isCellCommitPending Then ResetCellCommitFlag()
            If _isCalculated Then ReportSecondaryGridError()
            If _isThirdGridReady Then ReportThirdGridError()
            If _gridReady Then SaveRowValues()
            If _isEditing Then ReportFourthGridError()
            If _isBusy Then SaveCellValues()
            If _isSelecting Then ReportSeventhGridError()
            If _isPrimaryGridLocked Then ReportPrimaryCellError()
            If _isChanged Then ReportFifthGridError()
            If _isFifthGridReady Then ReportSixthGridError()
            If _isHeaderFlagged Then ReportHeaderError()
            If _isFooterFlagged Then ReportFooterError()
            If _isExporting Then ReportLicenseGridError()
            If _hasUnsavedChanges Then ReportLicenseGridAltError()
            ' The last-modified value is written on every Yes, even when no flag was set.
            ' Answering No skips this and every routine.
            Connections.UpdateLastModified(LastModifiedTicks)
        End If

    End Sub


#End Region

End Class
End Namespace

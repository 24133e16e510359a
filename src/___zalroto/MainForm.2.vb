' Saves the edited record shown on the form and guards against losing changes on exit.
' ValidateInput is the central path: it commits any pending grid edit, checks the required fields
' and duplicates, refreshes the totals through PopulateDetailFields, then inserts or updates the
' record through Connections and rewrites every grid row as a child item. The _recordVersion field
' chooses between insert and update, and it receives the key that an insert returns.
' _hasUnsavedChanges is cleared only after a successful save, and the exit handler reads it to
' decide whether to offer saving first. Grid cells are addressed by column names produced by
' Placeholder.DecodeText.
Namespace ___zalroto
    Partial Public NotInheritable Class MainForm
        Inherits Form

        ''' <summary>
        ''' For each row, resets an empty quantity cell to 0, then stores that row's share of
        ''' txtTotal as a percentage formatted to two decimals; for example, quantity 25 with a
        ''' total of 200 gives 25 / 200 * 100 = "12.50".
        ''' </summary>
        Private Sub ValidateGridRows()
            Dim qty As Decimal
            Dim pct As String
            With dgvItems
                For i = 0 To .Rows.Count - 1
                    ' Or evaluates both operands, so Val still runs when the value is Nothing; Val
                    ' reads only the leading numeric part of the text, so text with no leading
                    ' number counts as zero and is reset.
                    If .Item(Placeholder.DecodeText("nJ^QKVKF"), i).Value = Nothing Or Val(CStr(.Item(Placeholder.DecodeText("nJ^QKVKF"), i).Value)) = 0 Then
                        .Item(Placeholder.DecodeText("nJ^QKVKF"), i).Value = 0
                    End If
                    qty = CDec(.Item(Placeholder.DecodeText("nJ^QKVKF"), i).Value)
                    ' Zero or negative quantities get a percentage of 0 instead of a computed
                    ' share.
                    If qty > 0 Then
                        pct = FormatNumber(qty / CDec(txtTotal.Text) * 100, 2)
                        .Item(Placeholder.DecodeText("oZM\ZQK"), i).Value = pct
                    Else
                        .Item(Placeholder.DecodeText("oZM\ZQK"), i).Value = 0
                    End If
                Next
            End With
        End Sub

        ''' <summary>
        ''' ValidateInput calls this right before saving, so the totals written to storage are
        ''' recomputed from the current grid; txtTotal is filled before the adjusted and tax
        ''' amounts.
        ''' </summary>
        Private Sub PopulateDetailFields()
            txtTotal.Text = CStr(SumRowTotals())
            txtAdjustedTotal.Text = CStr(ComputeAdjustedTotal())
            txtTaxAmount.Text = CStr(Me.ComputeTaxAmount())
            UpdateSummaryLabels()
        End Sub

        ''' <summary>
        ''' Any toggle of the filter hides the detail view by calling ShowDetails with False.
        ''' </summary>
        Private Sub OnFilterToggled(sender As Object, e As EventArgs)
            Me.ShowDetails(False)
        End Sub

        ''' <summary>
        ''' Closes the form, first offering to save when _hasUnsavedChanges is set. saved starts
        ''' True, so with no pending changes, or when the user declines to save, the form closes at
        ''' once. Only a failed save raises the second prompt.
        ''' </summary>
        Private Sub OnExitRequested(sender As Object, e As EventArgs)
            Dim saved As Boolean = True
            Dim answer As DialogResult
            If _hasUnsavedChanges Then
                answer = MessageBox.Show(Placeholder.DecodeText("{P" & ChrW(31) & "FPJ" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "L^IZ" & ChrW(31) & "FPJM" & ChrW(31) & "\W^QXZL" & ChrW(31) & "KP" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ" & ChrW(0)),
                                         Placeholder.DecodeText("l^IZ" & ChrW(31) & "mZ\VOZ"),
                                         MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If answer = DialogResult.Yes Then
                    ' ValidateInput shows its own message and returns False on any failed check or
                    ' failed write, which leads to the second prompt.
                    saved = Me.ValidateInput()
                End If
            End If
            If Not saved Then
                answer = MessageBox.Show(Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "Y^VSZ[" & ChrW(31) & "KP" & ChrW(31) & "L^IZ" & ChrW(17) & ChrW(31) & "{P" & ChrW(31) & "FPJ" & ChrW(31) & "LKVSS" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "\SPLZ" & ChrW(0)),
                                         Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "qPK" & ChrW(31) & "l^IZ["),
                                         MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2)
                ' Button2 (No) is the default on this prompt, so pressing Enter keeps the form
                ' open; Yes closes without saving.
                If answer = DialogResult.No Then
                    Return
                End If
            End If
            Close()
        End Sub

        ''' <summary>
        ''' On success the confirmation message starts with the title and ResetGridRows runs; on
        ''' failure a general warning follows whatever message ValidateInput already showed.
        ''' </summary>
        Private Sub OnValidateClicked(sender As Object, e As EventArgs)
            If ValidateInput() Then
                MessageBox.Show(Me.txtTitle.Text & Placeholder.DecodeText(ChrW(31) & "L^IZ[" & ChrW(31) & "KP" & ChrW(31) & "[^K^]^LZ" & ChrW(17)),
                                Placeholder.DecodeText("l^IZ["),
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.ResetGridRows()
            Else
                MessageBox.Show(Placeholder.DecodeText("~" & ChrW(31) & "OMP]SZR" & ChrW(31) & "W^L" & ChrW(31) & "OMZIZQKZ[" & ChrW(31) & "KWZ" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "YMPR" & ChrW(31) & "L^IVQX" & ChrW(17) & ChrW(31) & "oSZ^LZ" & ChrW(31) & "\WZ\T" & ChrW(31) & "FPJ" & ChrW(31) & "W^IZ" & ChrW(31) & "YVSSZ[" & ChrW(31) & "^SS" & ChrW(31) & "MZNJVMZ[" & ChrW(31) & "YVZS[L"),
                                Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "qPK" & ChrW(31) & "l^IZ["),
                                MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2)
            End If
        End Sub

        ''' <summary>
        ''' Returns True only when the record and its item rows were written. The checks run in
        ''' order, and every failure before the write returns False with nothing saved.
        ''' </summary>
        Private Function ValidateInput() As Boolean
            Dim result As Boolean = False

            ' Commits a cell that is still being edited, so the grid values read below include
            ' what the user typed.
            If dgvItems.IsCurrentCellDirty Then
                Me.dgvItems.EndEdit()
            End If

            If txtTitle.Text = Placeholder.DecodeText("") Or txtReference.Text = Placeholder.DecodeText("") Then
                MessageBox.Show(Placeholder.DecodeText("oSZ^LZ" & ChrW(31) & "ZQKZM" & ChrW(31) & "^" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "KVKSZ" & ChrW(31) & "^Q[" & ChrW(31) & "MZYZMZQ\Z" & ChrW(31) & "YVMLK" & ChrW(17)),
                                Placeholder.DecodeText("kVKSZ" & ChrW(16) & "mZYZMZQ\Z" & ChrW(31) & "rVLLVQX"),
                                MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return False
            End If

            ' The duplicate check runs before any write and before PopulateDetailFields changes
            ' the total boxes.
            If RecordExists() Then
                MessageBox.Show(Placeholder.DecodeText("~" & ChrW(31) & "mZ\VOZ" & ChrW(31) & "HVKW" & ChrW(31) & "KWVL" & ChrW(31) & "KVKSZ" & ChrW(19) & "MZIVLVPQ" & ChrW(31) & "^Q[" & ChrW(31) & "MZYZMZQ\Z" & ChrW(31) & "^SMZ^[F" & ChrW(31) & "ZGVLKL" & ChrW(17) & ChrW(31) & "oSZ^LZ" & ChrW(31) & "\W^QXZ" & ChrW(31) & "KWZ" & ChrW(31) & "KVKSZ" & ChrW(19) & "MZIVLVPQ" & ChrW(31) & "QJR]ZM" & ChrW(31) & "PM" & ChrW(31) & "MZYZMZQ\Z" & ChrW(17)),
                                Placeholder.DecodeText("|^QQPK" & ChrW(31) & "l^IZ"),
                                MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return False
            End If

            If txtYield.Text = Placeholder.DecodeText("") Then
                txtYield.Text = Placeholder.DecodeText(ChrW(15))
            End If
            If Me.txtTaxAmount.Text = Placeholder.DecodeText("") Then
                txtTaxAmount.Text = Placeholder.DecodeText(ChrW(15))
            End If
            If Me.txtAdjustedTotal.Text = Placeholder.DecodeText("") Then
                txtAdjustedTotal.Text = Placeholder.DecodeText(ChrW(15))
            End If

            ' Recomputes the totals so the values passed to InsertRecord or UpdateRecord match the
            ' grid.
            Me.PopulateDetailFields()
            ' When HasQuantityWarnings reports a problem, OK lets the save continue and Cancel
            ' stops it.
            If HasQuantityWarnings() Then
                If MessageBox.Show(Placeholder.DecodeText(""),
                                   Placeholder.DecodeText("nJ^QKVKF" & ChrW(31) & "h^MQVQX"),
                                   MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then
                    Return False
                End If
            End If

            ' Trims before testing, so a title made only of spaces is rejected.
            If String.IsNullOrEmpty(txtTitle.Text.Trim()) Then
                MessageBox.Show(Placeholder.DecodeText("oSZ^LZ" & ChrW(31) & "^[[" & ChrW(31) & "^" & ChrW(31) & "mZ\VOZ" & ChrW(31) & "kVKSZ" & ChrW(31) & "]ZYPMZ" & ChrW(31) & "L^IVQX" & ChrW(17)),
                                Placeholder.DecodeText(""),
                                MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return False
            End If

            ' A _recordVersion of 0 means no stored record yet: the value InsertRecord returns
            ' becomes the key, and a return of 0 counts as failure. Any other value updates that
            ' existing record.
            If _recordVersion = 0 Then
                Me._recordVersion = Connections.InsertRecord(_recordVersion, txtTitle.Text, txtRevision.Text, CStr(dtpDate.Value),
                                                             txtTotal.Text, txtTaxAmount.Text, txtAdjustedTotal.Text, txtYield.Text,
                                                             chkActive.Checked, Me.txtDescription.Text, chkLocked.Checked, txtCategory.Text,
                                                             txtReference.Text, txtServingSize.Text, txtServings.Text, Trim(Me.txtPortions.Text),
                                                             rdoMetric.Checked, cboUnit.Text)
                result = _recordVersion <> 0
            Else
                result = Connections.UpdateRecord(_recordVersion, txtTitle.Text, txtRevision.Text, CStr(dtpDate.Value),
                                                  txtTotal.Text, txtTaxAmount.Text, txtAdjustedTotal.Text, Trim(txtYield.Text),
                                                  Me.chkActive.Checked, txtDescription.Text, chkLocked.Checked, txtCategory.Text,
                                                  txtReference.Text, txtServingSize.Text, txtServings.Text, Trim(txtPortions.Text),
                                                  rdoMetric.Checked, cboUnit.Text)
                Me.Text = Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & ChrW(23)) & txtTitle.Text & Placeholder.DecodeText(ChrW(22))
            End If

            If result Then
                ' Deletes the record's stored items and then reinserts every grid row, so the
                ' stored items mirror the grid; rows removed from the grid disappear from storage.
                Connections.DeleteRecordItems(_recordVersion)
                If result Then
                    Me.Text = Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & ChrW(23)) & Me.txtTitle.Text & Placeholder.DecodeText(ChrW(22))
                    With dgvItems
                        If .IsCurrentCellDirty Then
                            .EndEdit()
                        End If
                        For i = 0 To .Rows.Count - 1
                            ' Cells are converted with CLng, CBool and CDec, so a value that
                            ' cannot be converted throws an exception instead of making the
                            ' function return False.
                            Connections.InsertRecordItem(_recordVersion,
                                                         CLng(.Item(Placeholder.DecodeText("v["), i).Value),
                                                         CStr(.Item(Placeholder.DecodeText("nJ^QKVKF"), i).Value),
                                                         CBool(.Item(Placeholder.DecodeText("njv{"), i).Value),
                                                         CStr(.Item(Placeholder.DecodeText("oZM\ZQK"), i).Value),
                                                         .Item(Placeholder.DecodeText(""), i).Value.ToString(),
                                                         .Item(Placeholder.DecodeText("yPP[q^RZ"), i).Value.ToString(),
                                                         CStr(.Item(Placeholder.DecodeText(""), i).Value & Placeholder.DecodeText("")),
                                                         CDec(.Item(Placeholder.DecodeText(""), i).Value))
                        Next
                    End With
                End If
            End If

            ' Clearing the flag only after full success means OnExitRequested still prompts after
            ' a failed save.
            If result Then _hasUnsavedChanges = False
            Return result
        End Function

        Private Sub LoadRecord()
            Dim values As Connections.NutritionValues
            Me.ApplyNutritionValues(False, False, values)
        End Sub

        ''' <summary>
        ''' Writes a prompt into a named item of the MainContainer form's status strip and selects
        ''' all the text in txtTaxAmount, so typing replaces the current value.
        ''' </summary>
        Private Sub ConfigureStatusItem(sender As Object, e As EventArgs)
            My.Forms.MainContainer.StatusStripMain.Items(Placeholder.DecodeText("KLLSwZSO")).Text = Placeholder.DecodeText("zQKZM" & ChrW(31) & "KWZ" & ChrW(31) & "\PPTVQX" & ChrW(31) & "SPLL" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "^L" & ChrW(31) & "^" & ChrW(31) & "OZM\ZQK^XZ")
            txtTaxAmount.SelectAll()
        End Sub
    End Class
End Namespace

' Handles the editing actions of a record form that is built around the dgvItems grid. It confirms
' and removes a grid row, checks input before opening an MDI child report window, gathers row
' names before opening an options dialog, tracks unsaved edits, prompts on close, and labels
' toolbar buttons from files found on disk. The text-change handlers set _hasUnsavedChanges, and
' OpenChildForm and OnFormClosing read it to decide whether to offer a save through ValidateInput.
' A _recordVersion of 0 skips the Connections.jws call in PrepareGridRows and forces the save
' prompt in OpenChildForm.
Namespace ___zalroto
    Partial Public NotInheritable Class MainForm
        Inherits Form

        ''' <summary>
        ''' Handed to ReservedModuleB.kaz in OpenChildForm right after LoadRecord runs.
        ''' </summary>
        Private _dataSource As Connections.NutrientAmounts

        Private Sub PrepareGridRows()
            ' Starting at Cancel means only an explicit OK from the prompt lets the row be
            ' removed.
            Dim result As DialogResult = DialogResult.Cancel
            Dim grid As DataGridView = dgvItems

            ' The prompt text comes from CallInfoFactory.mlt joining decoded prefix text, the
            ' ToString of the column-2 cell in the row index given by RowCounter.mku, and decoded
            ' suffix text. The same row index is used again below, so the row confirmed is the row
            ' acted on.
            result = DialogHelper.mlv(CallInfoFactory.mlt(Placeholder.DecodeText("~MZ" & ChrW(31) & "FPJ" & ChrW(31) & "LJMZ" & ChrW(31) & "FPJ" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "MZRPIZ" & ChrW(31)), CellAccessor.mol(GridCellLocator.ndr(grid, 2, RowCounter.mku(GridRowLookup.mpk(grid, GridRowLookup.mpj), RowCounter.mjr), GridCellLocator.ndq), CellAccessor.moc).ToString(), Placeholder.DecodeText(ChrW(31) & "YMPR" & ChrW(31) & "KWZ" & ChrW(31) & "MZ\VOZ" & ChrW(0)), CallInfoFactory.mls), Placeholder.DecodeText(""), MessageBoxButtons.OKCancel, MessageBoxIcon.Question, DialogHelper.mlu)

            If result = DialogResult.OK Then

                ' Connections.jws gets the version and the row's column-0 value converted by
                ' CellValueConverter.mpi. It is skipped when the version is 0, but the grid row is
                ' still removed below.
                If _recordVersion <> 0 Then
                    Connections.jws(_recordVersion, CellValueConverter.mpi(CellAccessor.mol(GridCellLocator.ndr(grid, 0, RowCounter.mku(GridRowLookup.mpk(grid, GridRowLookup.mpj), RowCounter.mjr), GridCellLocator.ndq), CellAccessor.moc), CellValueConverter.mph))
                End If

                ' The grid change comes first, so that PopulateDetailFields and ValidateGridRows
                ' work on the updated rows. Then the unsaved flag is set and iaz runs.
                GridHelper.mif(GridRowAccessor.mjo(grid, GridRowAccessor.mjn), RowCounter.mku(GridRowLookup.mpk(grid, GridRowLookup.mpj), RowCounter.mjr), GridHelper.mic)
                PopulateDetailFields()
                ValidateGridRows()
                _hasUnsavedChanges = True
                iaz()
            End If
        End Sub

        Private Sub OnPageButtonClick(sender As Object, e As EventArgs)
            ' Uses the same decoded key that OnHelpClicked passes.
            OpenChildForm(Placeholder.DecodeText("sVRVKL"))
        End Sub

        ''' <summary>
        ''' Runs a chain of guards, each of which shows a message and returns early: zero serving
        ''' size, quantity warnings the user cancels, an empty grid, and a declined or failed save.
        ''' Only after all of them does it load the record and open the child window.
        ''' </summary>
        Private Sub OpenChildForm(ByVal formKey As String)
            Dim proceed As Boolean
            Dim answer As DialogResult
            ' Starts from the user setting and may be forced off further down, depending on
            ' formKey.
            Dim overrideLights As Boolean = My.Settings.OverRideTrafficLights

            ' Parses the serving-size text through AppConstants.jzy and NumberParser.ndw, and
            ' stops when the result is 0.
            If NumberParser.ndw(AppConstants.jzy(LocaleHelper.mgp(txtServingSize, LocaleHelper.mfg)), NumberParser.ndu) = 0 Then
                DialogHelper.mlv(Placeholder.DecodeText("fPJ" & ChrW(31) & "RJLK" & ChrW(31) & "LOZ\VYF" & ChrW(31) & "^" & ChrW(31) & "OPMKVPQ" & ChrW(31) & "LVEZ" & ChrW(31) & "]ZYPMZ" & ChrW(31) & "XZQZM^KVQX" & ChrW(31) & "SVRVKL" & ChrW(16) & "S^]ZSSVQX" & ChrW(31) & "MZOPMK" & ChrW(17)), Placeholder.DecodeText("rVLLVQX" & ChrW(31) & "oPMKVPQ" & ChrW(31) & "lVEZ"), MessageBoxButtons.OK, MessageBoxIcon.Hand, DialogHelper.mlu)
                Return
            End If

            If HasQuantityWarnings() Then
                ' OK continues past the quantity warning and Cancel aborts. With no warnings,
                ' there is no prompt.
                If DialogHelper.mlv(Placeholder.DecodeText(""), Placeholder.DecodeText("nJ^QKVKF" & ChrW(31) & "h^MQVQX"), MessageBoxButtons.OKCancel, MessageBoxIcon.Information, DialogHelper.mlu) = DialogResult.Cancel Then
                    Return
                End If
            End If

            ' A row count of 0 from RowCounter.mku means there is nothing to report.
            If RowCounter.mku(dgvItems, RowCounter.mjq) = 0 Then
                DialogHelper.mlv(Placeholder.DecodeText("kWVL" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "W^L" & ChrW(31) & "QP" & ChrW(31) & "VQXMZ[VZQKL" & ChrW(17)), Placeholder.DecodeText(""), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, DialogHelper.mlu)
                Return
            End If

            proceed = True

            ' Uses Or rather than OrElse, so both fields are read. When neither condition holds,
            ' proceed stays True and ValidateInput is not called at all.
            If _recordVersion = 0 Or _hasUnsavedChanges Then
                answer = ConfirmDialog.mos(Placeholder.DecodeText("fPJ" & ChrW(31) & "RJLK" & ChrW(31) & "L^IZ" & ChrW(31) & "KWZ" & ChrW(31) & "mZ\VOZ" & ChrW(31) & "YVMLK" & ChrW(19) & ChrW(31) & "\PQKVQJZ" & ChrW(0)), Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "qPK" & ChrW(31) & "l^IZ["), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, ConfirmDialog.mor)
                ' Any answer other than Yes leaves without saving. Yes hands the decision to
                ' ValidateInput's result.
                If answer <> DialogResult.Yes Then Return
                proceed = ValidateInput()
            End If

            If proceed Then

                ' The override is cleared when Sentinel97.nvf gives a positive result for formKey
                ' against the decoded key, compared case-sensitively with CompareMethod.Binary.
                If Sentinel97.nvf(formKey, Placeholder.DecodeText("sVRVKL"), CompareMethod.Binary, Sentinel97.Token97) > 0 Then
                    overrideLights = False
                End If

                LoadRecord()
                ' Passes _dataSource, the form's Text, the serving-size and adjusted-total text,
                ' and the final override flag.
                ReservedModuleB.kaz(_dataSource, AppConstants._productInfo, StringConverter.mpm(AppConstants._cachedValue, StringConverter.Instance), Placeholder.DecodeText(""), Text, LocaleHelper.mgp(txtServingSize, LocaleHelper.mfg), LocaleHelper.mgp(txtAdjustedTotal, LocaleHelper.mfg), overrideLights)

                Dim childWindow As New ChildReportForm
                ' The window title is decoded prefix text joined with txtTitle's text.
                childWindow.Text = TextComposer.mma(Placeholder.DecodeText("mZOPMK" & ChrW(31) & "sVRVKL" & ChrW(31)), LocaleHelper.mgp(txtTitle, LocaleHelper.mfg), TextComposer.mlz)
                childWindow.iey(formKey, Placeholder.DecodeText(""))
                ' Copying MdiParent makes the report open inside the same MDI container as this
                ' form. Show is modeless, so this method returns immediately.
                childWindow.MdiParent = MdiParent
                childWindow.Show()
            End If
        End Sub

        ''' <summary>
        ''' Shares the empty-grid guard with OpenChildForm, then asks a Yes/No question before
        ''' opening the modal options dialog.
        ''' </summary>
        Private Sub ShowOptionsDialog()
            If RowCounter.mku(dgvItems, RowCounter.mjq) = 0 Then
                DialogHelper.mlv(Placeholder.DecodeText("kWVL" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "W^L" & ChrW(31) & "QP" & ChrW(31) & "VQXMZ[VZQKL" & ChrW(17)), Placeholder.DecodeText(""), MessageBoxButtons.OK, MessageBoxIcon.Information, DialogHelper.mlu)
                Return
            End If

            Dim index As Integer = 0
            ' The array starts with one slot and grows with ReDim Preserve on each pass. With 3
            ' rows, the sizes go 1, 1, 2, 3, ending with indexes 0 to 2 filled from column 0.
            Dim names(0) As String
            names(0) = Placeholder.DecodeText("")

            Dim grid As DataGridView = dgvItems
            ' This count comes from GridRowAccessor.mjo with RowCounter.mkf, not the mjq count
            ' checked above.
            For index = 0 To RowCounter.mku(GridRowAccessor.mjo(grid, GridRowAccessor.mjn), RowCounter.mkf) - 1
                ReDim Preserve names(index)
                names(index) = CellAccessor.mol(GridCellLocator.ndr(grid, 0, index, GridCellLocator.ndq), CellAccessor.moc).ToString()
            Next

            ' Only an explicit No turns off the full view.
            Dim showFull As Boolean = True
            If ConfirmDialog.mos(Placeholder.DecodeText("{P" & ChrW(31) & "FPJ" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "LWPH" & ChrW(31) & "YJSS" & ChrW(31) & "[ZL\MVOKVPQL" & ChrW(31) & "YPM" & ChrW(31) & "LJ]" & ChrW(31) & "MZ\VOZL" & ChrW(19) & ChrW(31) & "YPM" & ChrW(31) & "ZG^ROSZ" & ChrW(31) & "LWPH" & ChrW(31) & ChrW(24) & "o^LKMF" & ChrW(24) & ChrW(31) & "^L" & ChrW(31) & ChrW(24) & "o^LKMF" & ChrW(31) & ChrW(23) & "ySPJM" & ChrW(19) & ChrW(31) & "h^KZM" & ChrW(19) & ChrW(31) & "r^MX^MVQZ" & ChrW(17) & ChrW(17) & ChrW(17) & ChrW(22) & ChrW(0)), Placeholder.DecodeText("zGO^Q[" & ChrW(31) & "lJ]" & ChrW(31) & "mZ\VOZL"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, ConfirmDialog.mor) = DialogResult.No Then
                showFull = False
            End If

            ' A fresh OptionsDialog is created on each call. hjo gets the version, the showFull
            ' choice, and the adjusted-total text converted through Sentinel63.nrp before
            ' ShowDialog(Me) opens it modally, owned by this form.
            dgu = New OptionsDialog()
            dgu.hjo(_recordVersion, showFull, Sentinel63.nrp(AppConstants.jzy(LocaleHelper.mgp(txtAdjustedTotal, LocaleHelper.mfg)), Sentinel63.Token63))
            dgu.ShowDialog(Me)
        End Sub

        Private Sub OnFirstToolItemClick(sender As Object, e As EventArgs)
            ' Finds a status-strip item through Sentinel121.nxe using a decoded key and sets its
            ' text to a decoded hint. Then ControlStateHelper.lzg is applied to txtTitle.
            MessageHelper.mci(Sentinel121.nxe(ItemCollectionAccess.mqp(My.Forms.MainContainer.StatusStripMain, ItemCollectionAccess.mqn), Placeholder.DecodeText("KLLSwZSO"), Sentinel121.Token121), Placeholder.DecodeText("zQKZM" & ChrW(31) & "^" & ChrW(31) & "KVKSZ" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ"), MessageHelper.mae)
            ControlStateHelper.lzg(txtTitle, ControlStateHelper.lzb)
        End Sub

        Private Sub OnFirstFieldKeyDown(sender As Object, e As KeyEventArgs)
            ' Pressing Return moves focus on to txtRevision.
            If Sentinel116.nwu(e, Sentinel116.Token116) = Keys.Return Then
                txtRevision.Focus()
            End If
        End Sub

        Private Sub OnFirstFieldChanged(sender As Object, e As EventArgs)
            ' Any edit marks the record dirty, which later makes OpenChildForm and OnFormClosing
            ' offer a save.
            _hasUnsavedChanges = True
        End Sub

        Private Sub OnSecondToolItemClick(sender As Object, e As EventArgs)
            ' Same status-strip pattern as OnFirstToolItemClick, applied to txtRevision.
            MessageHelper.mci(Sentinel121.nxe(ItemCollectionAccess.mqp(My.Forms.MainContainer.StatusStripMain, ItemCollectionAccess.mqn), Placeholder.DecodeText("KLLSwZSO"), Sentinel121.Token121), Placeholder.DecodeText("zQKZM" & ChrW(31) & "^" & ChrW(31) & "MZIVLVPQ" & ChrW(31) & "QJR]ZM" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ"), MessageHelper.mae)
            ControlStateHelper.lzg(txtRevision, ControlStateHelper.lzb)
        End Sub

        Private Sub OnSecondFieldKeyDown(sender As Object, e As KeyEventArgs)
            ' Pressing Return moves focus on to dtpDate.
            If Sentinel116.nwu(e, Sentinel116.Token116) = Keys.Return Then
                dtpDate.Focus()
            End If
        End Sub

        Private Sub OnSecondFieldChanged(sender As Object, e As EventArgs)
            _hasUnsavedChanges = True
        End Sub

        Private Sub OnStatusLabelLoad(sender As Object, e As EventArgs)
            ' Sets the same status-strip item to a decoded hint text, with no control call.
            MessageHelper.mci(Sentinel121.nxe(ItemCollectionAccess.mqp(My.Forms.MainContainer.StatusStripMain, ItemCollectionAccess.mqn), Placeholder.DecodeText("KLLSwZSO"), Sentinel121.Token121), Placeholder.DecodeText("zQKZM" & ChrW(31) & "\MZ^KVPQ" & ChrW(31) & "[^KZ" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ"), MessageHelper.mae)
        End Sub

        Private Sub OnThirdFieldChanged(sender As Object, e As EventArgs)
            _hasUnsavedChanges = True
        End Sub

        Private Sub OnFourthFieldChanged(sender As Object, e As EventArgs)
            _hasUnsavedChanges = True
        End Sub

        Private Sub OnToolStripLoad(sender As Object, e As EventArgs)
            ' Passes Ig and the container's MainToolStrip to ToolStripBinder.mve.
            ToolStripBinder.mve(Ig, My.Forms.MainContainer.MainToolStrip, ToolStripBinder.mvd)
        End Sub

        Private Sub OnToolStripItemLoad(sender As Object, e As EventArgs)
            ' Styles the main tool strip, then resets the shared status item's text through the
            ' same Sentinel121 lookup.
            ToolStripStyler.mvg(My.Forms.MainContainer.MainToolStrip, ToolStripStyler.mvf)
            MessageHelper.mci(Sentinel121.nxe(ItemCollectionAccess.mqp(My.Forms.MainContainer.StatusStripMain, ItemCollectionAccess.mqn), Placeholder.DecodeText("KLLSwZSO"), Sentinel121.Token121), Placeholder.DecodeText(""), MessageHelper.mae)
        End Sub

        Private Sub OnFormClosed(sender As Object, e As FormClosedEventArgs)
            ' Hands My.Settings, a decoded name and _recordVersion to Sentinel112.nwl once the
            ' form has closed.
            Sentinel112.nwl(My.Settings, Placeholder.DecodeText(""), _recordVersion, Sentinel112.Token112)
        End Sub

        Private Sub OnFormClosing(sender As Object, e As FormClosingEventArgs)
            ' Stays True when there are no unsaved changes or the user answers No, so the form
            ' hides in both cases without validating.
            Dim canClose As Boolean = True

            If _hasUnsavedChanges Then
                If ConfirmDialog.mos(Placeholder.DecodeText("{P" & ChrW(31) & "FPJ" & ChrW(31) & "H^QK" & ChrW(31) & "KP" & ChrW(31) & "L^IZ" & ChrW(31) & "FPJM" & ChrW(31) & "\W^QXZL" & ChrW(31) & "KP" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ" & ChrW(0)), Placeholder.DecodeText("l^IZ" & ChrW(31) & "mZ\VOZ"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, ConfirmDialog.mor) = DialogResult.Yes Then
                    canClose = ValidateInput()
                End If

                If canClose Then
                    Hide()
                Else
                    ' Reached only after a Yes whose ValidateInput failed. The event args are
                    ' passed with True to CloseHandler.men.
                    CloseHandler.men(e, True, CloseHandler.mcr)
                End If
            Else
                Hide()
            End If
        End Sub

        Private Sub RefreshFileButtons()
            ' Lists files from Sentinel227.ofy with AppConstants._licenseKey and a decoded
            ' pattern, searching only the top directory.
            Dim files As String() = Sentinel227.ofy(AppConstants._licenseKey, Placeholder.DecodeText("|JLKPRmZOPMK" & ChrW(21)), IO.SearchOption.TopDirectoryOnly, Sentinel227.Token227)

            For Each fileName As String In files
                For Each button As ToolStripButton In ItemCollectionAccess.mqp(Ig, ItemCollectionAccess.mqn).OfType(Of ToolStripButton)()
                    ' Key and title depend only on fileName but are recomputed for every button.
                    ' The key uses the value Sentinel185.oco returns for a decoded marker,
                    ' together with the count 14.
                    Dim key As String = Sentinel144.nza(fileName, Sentinel185.oco(fileName, Placeholder.DecodeText("|JLKPRmZOPMK"), Sentinel185.Token185), 14, Sentinel144.Token144)
                    Dim title As String = Sentinel146.nzh(fileName, Sentinel185.oco(fileName, Placeholder.DecodeText("|JLKPRmZOPMK"), Sentinel185.Token185), Sentinel146.Token146Fourth)

                    ' Compares the key with the button's value read through CellAccessor.mol and
                    ' ObjectConverter.mpu. Every matching button gets the title image, a
                    ' CloseHandler.men call with True, and a caption.
                    If ButtonChecker.moq(key, ObjectConverter.mpu(CellAccessor.mol(button, CellAccessor.mog), Placeholder.DecodeText(""), ObjectConverter.mpn), False, ButtonChecker.mom) Then
                        CellImageSetter.mlj(button, title, CellImageSetter.mli)
                        CloseHandler.men(button, True, CloseHandler.mds)

                        ' The caption takes three TextReplacer.muq passes, each with start 1,
                        ' count -1 and binary comparison. The first replaces the key plus a
                        ' decoded separator, the second replaces that separator, and the third
                        ' replaces a decoded suffix.
                        Dim caption As String = TextReplacer.muq(title, TextComposer.mma(key, Placeholder.DecodeText("`"), TextComposer.mlz), Placeholder.DecodeText(""), 1, -1, CompareMethod.Binary, TextReplacer.mup)
                        caption = TextReplacer.muq(caption, Placeholder.DecodeText("`"), Placeholder.DecodeText(ChrW(31)), 1, -1, CompareMethod.Binary, TextReplacer.mup)
                        caption = TextReplacer.muq(caption, Placeholder.DecodeText(ChrW(17) & "RMK"), Placeholder.DecodeText(ChrW(31)), 1, -1, CompareMethod.Binary, TextReplacer.mup)
                        MessageHelper.mci(button, caption, MessageHelper.mae)
                    End If
                Next
            Next
        End Sub

        Private Sub OnHelpClicked(sender As Object, e As EventArgs)
            OpenChildForm(Placeholder.DecodeText("sVRVKL"))
        End Sub

        Private Sub OnResetClicked(sender As Object, e As EventArgs)
            ' Whatever the handler's name, it saves: a successful ValidateInput shows the title in
            ' an information message.
            If ValidateInput() Then
                DialogHelper.mlv(TextComposer.mma(LocaleHelper.mgp(txtTitle, LocaleHelper.mfg), Placeholder.DecodeText(ChrW(31) & "L^IZ[" & ChrW(31) & "KP" & ChrW(31) & "[^K^]^LZ" & ChrW(17)), TextComposer.mlz), Placeholder.DecodeText("l^IZ["), MessageBoxButtons.OK, MessageBoxIcon.Information, DialogHelper.mlu)
            Else
                ' On failure, a Yes/No box with Button2 as the default is shown and its result is
                ' ignored.
                ConfirmDialog.mos(Placeholder.DecodeText("~" & ChrW(31) & "OMP]SZR" & ChrW(31) & "W^L" & ChrW(31) & "OMZIZQKZ[" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ" & ChrW(31) & "YMPR" & ChrW(31) & "L^IVQX" & ChrW(17) & ChrW(31) & "oSZ^LZ" & ChrW(31) & "\WZ\T" & ChrW(31) & "FPJ" & ChrW(31) & "W^IZ" & ChrW(31) & "ZQKZMZ[" & ChrW(31) & "^SS" & ChrW(31) & "MZNJVMZ[" & ChrW(31) & "VQYPMR^KVPQ"), Placeholder.DecodeText("mZ\VOZ" & ChrW(31) & "qPK" & ChrW(31) & "l^IZ["), MessageBoxButtons.YesNo, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button2, ConfirmDialog.mor)
            End If
        End Sub

        Private Sub OnValidateClicked2(sender As Object, e As EventArgs)
            ' The same quantity-warning gate as OpenChildForm, where Cancel aborts before
            ' SaveRecipe.
            If HasQuantityWarnings() Then
                If DialogHelper.mlv(Placeholder.DecodeText("lPRZ" & ChrW(31) & "VQXMZ[VZQKL" & ChrW(31) & "^MZ" & ChrW(31) & "RVLLVQX" & ChrW(31) & "HZVXWKL" & ChrW(17) & ChrW(31) & "|PQKVQJZ" & ChrW(0)), Placeholder.DecodeText("nJ^QKVKF" & ChrW(31) & "h^MQVQX"), MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk, DialogHelper.mlu) = DialogResult.Cancel Then
                    Return
                End If
            End If

            SaveRecipe()
        End Sub

    End Class
End Namespace

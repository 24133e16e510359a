' Keeps a percentage box and an adjusted-total box consistent with a total, and marks grid rows
' with icons from OleDb queries. When either box passes its checks, the other box is recomputed
' from it and txtTotal, so editing one keeps the pair in step. HandleLoad shows an error dialog or
' fills the grid and detail fields, depending on GridRowLookup.mpk over dgvItems, and always ends
' with ResetGridRows. ResetGridRows walks every row, calling CheckRecordExists and ApplyCellIcons
' for each, then sets the visibility of deh, dgr and deg. Each method that opens an
' OleDbDataReader passes it to ControlStateHelper.lzg with lxr before returning.
Imports System.Data.OleDb
Namespace ___zalroto
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' Holds the CheckRecordExists result for the row ResetGridRows is currently handling; it is
    ''' reset to False before the loop and read back through NullValueHelper.mkz and
    ''' BoolConverter.mox.
    ''' </summary>
    Dim _stateFlag As Object

    ''' <summary>
    ''' Runs with CancelEventArgs, so passing o and True to CloseHandler.men in the two rejection
    ''' branches is what keeps the input from being accepted; lzg is then called on txtTaxAmount
    ''' with lzd.
    ''' </summary>
    Private Sub HandleFormClosing(ByVal e As Object, ByVal o As System.ComponentModel.CancelEventArgs)
        'validates the entered percentage (numeric, not negative and not above 100)
        If Not BoolConverter.mox(LocaleHelper.mgp(txtTaxAmount, LocaleHelper.mfg), BoolConverter.mou) Then
            DialogHelper.mlv(Placeholder.DecodeText("|PPTVQX" & ChrW(31) & "SPLL" & ChrW(31) & "RJLK" & ChrW(31) & "]Z" & ChrW(31) & "QJRZMV\" & ChrW(17)), Placeholder.DecodeText("vQI^SV[" & ChrW(31) & "i^SJZ"), MessageBoxButtons.OK, MessageBoxIcon.Hand, DialogHelper.mlu)
            CloseHandler.men(o, True, CloseHandler.mcr)
            ControlStateHelper.lzg(txtTaxAmount, ControlStateHelper.lzd)
        ElseIf Sentinel89.nug(Sentinel63.nrp(LocaleHelper.mgp(txtTaxAmount, LocaleHelper.mfg), Sentinel63.Token63), 0D, Sentinel89.Token89) < 0 Or Sentinel89.nug(Sentinel63.nrp(LocaleHelper.mgp(txtTaxAmount, LocaleHelper.mfg), Sentinel63.Token63), Sentinel88.nue(100L, Sentinel88.Token88), Sentinel89.Token89) > 0 Then
            DialogHelper.mlv(Placeholder.DecodeText(""), Placeholder.DecodeText("vQI^SV[" & ChrW(31) & "i^SJZ"), MessageBoxButtons.OK, MessageBoxIcon.Hand, DialogHelper.mlu)
            CloseHandler.men(o, True, CloseHandler.mcr)
            ControlStateHelper.lzg(txtTaxAmount, ControlStateHelper.lzd)
        Else
            ' The adjusted total is rewritten only from a value that passed both checks, so a
            ' rejected entry leaves txtAdjustedTotal unchanged.
            MessageHelper.mci(txtAdjustedTotal, Sentinel140.nys(ComputeAdjustedTotal(), Sentinel140.Token140), MessageHelper.mac)
            ibr()
        End If
        ' Set after the If block, so it runs in every branch, including when the value was
        ' rejected.
        _hasUnsavedChanges = True
    End Sub

    ''' <summary>
    ''' Computes total minus total times percent divided by 100; for a total of 200 and 15 in
    ''' txtTaxAmount this gives 200 − 30 = 170. The total text is parsed twice, once for each use.
    ''' </summary>
    Private Function ComputeAdjustedTotal() As Decimal
        'returns the amount reduced by the entered percentage
        Return Sentinel8.nna(NumberParser.ndw(AppConstants.jzy(LocaleHelper.mgp(txtTotal, LocaleHelper.mfg)), NumberParser.ndu) - NumberParser.ndw(AppConstants.jzy(LocaleHelper.mgp(txtTotal, LocaleHelper.mfg)), NumberParser.ndu) * NumberParser.ndw(AppConstants.jzy(LocaleHelper.mgp(txtTaxAmount, LocaleHelper.mfg)), NumberParser.ndu) / 100.0, Sentinel8.Token8)
    End Function

    ''' <summary>
    ''' Works back from the adjusted total to the percentage, the inverse of ComputeAdjustedTotal:
    ''' for a total of 200 and an adjusted total of 170 it computes 100 − 170/200·100 = 15. The
    ''' value is passed to AppConstants.kae with 2 before conversion.
    ''' </summary>
    Private Function ComputeTaxAmount() As Decimal
        'returns the percentage that corresponds to the entered value
        Dim result As Decimal
        ' A total of 0 or less skips the division, so an empty or zero total yields 0 rather than
        ' a division by zero.
        If NumberParser.ndw(LocaleHelper.mgp(txtTotal, LocaleHelper.mfg), NumberParser.ndu) > 0.0 Then
            result = Sentinel63.nrp(AppConstants.kae(100.0 - DecimalConverter.nea(Sentinel63.nrp(LocaleHelper.mgp(txtAdjustedTotal, LocaleHelper.mfg), Sentinel63.Token63), DecimalConverter.ndz) / NumberParser.ndw(LocaleHelper.mgp(txtTotal, LocaleHelper.mfg), NumberParser.ndu) * 100.0, 2), Sentinel63.Token63)
        Else
            result = 0D
        End If
        Return result
    End Function

    Private Sub InitStatusBar(ByVal e As Object, ByVal o As System.EventArgs)
        ' Writes a fixed text to a status strip item on My.Forms.MainContainer, then calls lzg on
        ' txtAdjustedTotal with lzb.
        MessageHelper.mci(Sentinel121.nxe(ItemCollectionAccess.mqp(My.Forms.MainContainer.StatusStripMain, ItemCollectionAccess.mqn), Placeholder.DecodeText("KLLSwZSO"), Sentinel121.Token121), Placeholder.DecodeText("zQKZM" & ChrW(31) & "YVQVLWZ[" & ChrW(31) & "HZVXWK" & ChrW(31) & "YPM" & ChrW(31) & "KWVL" & ChrW(31) & "MZ\VOZ"), MessageHelper.mae)
        ControlStateHelper.lzg(txtAdjustedTotal, ControlStateHelper.lzb)
    End Sub

    ''' <summary>
    ''' Mirrors HandleFormClosing for txtAdjustedTotal, but the upper limit is the current value of
    ''' txtTotal rather than 100, so an adjusted total equal to the total is accepted.
    ''' </summary>
    Private Sub ValidateAndClose(ByVal e As Object, ByVal o As System.ComponentModel.CancelEventArgs)
        'validates the entered value (numeric, not negative and not above the total)
        If Not BoolConverter.mox(LocaleHelper.mgp(txtAdjustedTotal, LocaleHelper.mfg), BoolConverter.mou) Then
            DialogHelper.mlv(Placeholder.DecodeText("yVQVLWZ[" & ChrW(31) & "hZVXWK" & ChrW(31) & "RJLK" & ChrW(31) & "]Z" & ChrW(31) & "QJRZMV\" & ChrW(17)), Placeholder.DecodeText("vQI^SV[" & ChrW(31) & "yVQVLWZ[" & ChrW(31) & "hZVXWK"), MessageBoxButtons.OK, MessageBoxIcon.Asterisk, DialogHelper.mlu)
            CloseHandler.men(o, True, CloseHandler.mcr)
            ControlStateHelper.lzg(txtAdjustedTotal, ControlStateHelper.lzd)
        ElseIf Sentinel89.nug(Sentinel63.nrp(LocaleHelper.mgp(txtAdjustedTotal, LocaleHelper.mfg), Sentinel63.Token63), 0D, Sentinel89.Token89) < 0 Or Sentinel89.nug(Sentinel63.nrp(LocaleHelper.mgp(txtAdjustedTotal, LocaleHelper.mfg), Sentinel63.Token63), Sentinel63.nrp(LocaleHelper.mgp(txtTotal, LocaleHelper.mfg), Sentinel63.Token63), Sentinel89.Token89) > 0 Then
            DialogHelper.mlv(Placeholder.DecodeText("yVQVLWZ[" & ChrW(31) & "hZVXWK" & ChrW(31) & "RJLK" & ChrW(31) & "]Z" & ChrW(31) & "XMZ^KZM" & ChrW(31) & "KW^Q" & ChrW(31) & ChrW(15) & ChrW(31) & "^Q[" & ChrW(31) & "SZLL" & ChrW(16) & "ZNJ^S" & ChrW(31) & "KP" & ChrW(31) & "kPK^S" & ChrW(31) & "hZVXWK" & ChrW(17)), Placeholder.DecodeText("vQI^SV[" & ChrW(31) & "yVQVLWZ[" & ChrW(31) & "hZVXWK"), MessageBoxButtons.OK, MessageBoxIcon.Information, DialogHelper.mlu)
            CloseHandler.men(o, True, CloseHandler.mcr)
            ControlStateHelper.lzg(txtAdjustedTotal, ControlStateHelper.lzd)
        Else
            ' Once the adjusted total is accepted, the percentage is derived from it; with a total
            ' of 0, ComputeTaxAmount writes 0.
            MessageHelper.mci(txtTaxAmount, Sentinel140.nys(ComputeTaxAmount(), Sentinel140.Token140), MessageHelper.mac)
            ibr()
        End If
        _hasUnsavedChanges = True
    End Sub

    ''' <summary>
    ''' Receives the text ResetGridRows builds from the rows; an empty text hides both dgr and deg.
    ''' </summary>
    Private Sub UpdateLabelVisibility(ByVal e As String)
        'shows the labels only when there is text to display
        If RowCounter.mku(e, RowCounter.mjx) > 0 Then
            ' Replaces every occurrence of one string with another in the text, scanning from
            ' position 1 with no count limit and comparing binary.
            MessageHelper.mci(dgr, TextReplacer.muq(e, Placeholder.DecodeText("C" & ChrW(20) & "C"), Placeholder.DecodeText(ChrW(19)), 1, -1, CompareMethod.Binary, TextReplacer.mup), MessageHelper.lzz)
            ' If the text now starts with the replacement string, the next step drops that first
            ' character by taking the substring from index 1 with length − 1.
            If CultureComparer.mui(Sentinel144.nza(LocaleHelper.mgp(dgr, LocaleHelper.mfj), 0, 1, Sentinel144.Token144), Placeholder.DecodeText(ChrW(19)), False, CultureComparer.muh) = 0 Then
                MessageHelper.mci(dgr, Sentinel144.nza(LocaleHelper.mgp(dgr, LocaleHelper.mfj), 1, RowCounter.mku(LocaleHelper.mgp(dgr, LocaleHelper.mfj), RowCounter.mjx) - 1, Sentinel144.Token144), MessageHelper.lzz)
            End If
            dgr.Visible = True
            deg.Visible = True
        Else
            dgr.Visible = False
            deg.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The loop bound comes from the row count, so an empty grid skips the loop, leaves showLabel
    ''' False and rowText empty, and hides deh, dgr and deg.
    ''' </summary>
    Private Sub ResetGridRows()
        'checks every row of the grid and sets its icons
        _stateFlag = False
        Dim showLabel As Boolean = False
        Dim rowText As String = String.Empty
        Dim grid As DataGridView = dgvItems
        For rowIndex As Integer = 0 To RowCounter.mku(GridRowAccessor.mjo(grid, GridRowAccessor.mjn), RowCounter.mkf) - 1
            ' The same cell is read three times per row, here, in the ApplyCellIcons call and in
            ' the Connections.jzi call, each time converted to a Long.
            _stateFlag = CheckRecordExists(CellValueConverter.mpi(CellAccessor.mol(CellLocator.mkw(grid, Placeholder.DecodeText("v["), rowIndex, CellLocator.mkv), CellAccessor.moc), CellValueConverter.mph))
            ApplyCellIcons(rowIndex, CellValueConverter.mpi(CellAccessor.mol(CellLocator.mkw(grid, Placeholder.DecodeText("v["), rowIndex, CellLocator.mkv), CellAccessor.moc), CellValueConverter.mph), BoolConverter.mox(NullValueHelper.mkz(_stateFlag, NullValueHelper.mky), BoolConverter.mov))
            ' showLabel only ever moves from False to True, so deh ends up visible if any single
            ' row's check was True.
            If BoolConverter.mox(_stateFlag, BoolConverter.mov) Then
                showLabel = BoolConverter.mox(_stateFlag, BoolConverter.mov)
            End If
            ' Connections.jzi receives the row value and the text built so far, and its result
            ' replaces rowText, so rowText grows across the rows.
            rowText = Connections.jzi(CellValueConverter.mpi(CellAccessor.mol(CellLocator.mkw(grid, Placeholder.DecodeText("v["), rowIndex, CellLocator.mkv), CellAccessor.moc), CellValueConverter.mph), rowText)
        Next
        deh.Visible = showLabel
        ' Runs after every ApplyCellIcons call, so the deg visibility it sets overrides any row
        ' that set deg.Visible during the loop.
        UpdateLabelVisibility(rowText)
    End Sub

    ''' <summary>
    ''' Starts at False and stays False when the reader yields no row; otherwise the result depends
    ''' on tests of the same field with the values 58, 67, 51, 153 and 155, combined by
    ''' ObjectConverter.mpu.
    ''' </summary>
    Private Function TryLoadRecord(ByVal e As Long) As Boolean
        'reads the record and checks its values
        Dim reader As OleDbDataReader = Nothing
        Dim result As Boolean = False
        reader = Connections.ExecuteReader(CallInfoFactory.mlt(Placeholder.DecodeText("lzsz|k" & ChrW(31) & "yPP[`xMPJOL" & ChrW(17) & "v{" & ChrW(31) & "ympr" & ChrW(31) & "yPP[" & ChrW(31) & "vqqzm" & ChrW(31) & "upvq" & ChrW(31) & "yPP[`xMPJOL" & ChrW(31) & "pq" & ChrW(31) & "yPP[" & ChrW(17) & "yPP[xMPJO" & ChrW(31) & ChrW(2) & ChrW(31) & "yPP[`xMPJOL" & ChrW(17) & "xMPJO|P[Z" & ChrW(31) & "hwzmz" & ChrW(31) & ChrW(23) & ChrW(23) & ChrW(23) & "yPP[" & ChrW(17) & "v{" & ChrW(22) & ChrW(2)), os.nit(e, os.nis), Placeholder.DecodeText(""), CallInfoFactory.mls), My.Settings.COFIDSConnectionString)
        ' This first mjm call's result is ignored; only the second call, with miv, decides whether
        ' the fields are read.
        CaseSensitivityDefaults.mjm(reader, CaseSensitivityDefaults.miw)
        If CaseSensitivityDefaults.mjm(reader, CaseSensitivityDefaults.miv) Then
            If BoolConverter.mox(ObjectConverter.mpu(ObjectConverter.mpu(ObjectConverter.mpu(ObjectConverter.mpu(Sentinel94.nuw(FieldAccessor.mfa(reader, Placeholder.DecodeText("v{"), FieldAccessor.mev), 58, False, Sentinel94.Token94Third), Sentinel94.nuw(FieldAccessor.mfa(reader, Placeholder.DecodeText("v{"), FieldAccessor.mev), 67, False, Sentinel94.Token94Fourth), ObjectConverter.mpq), Sentinel94.nuw(FieldAccessor.mfa(reader, Placeholder.DecodeText("v{"), FieldAccessor.mev), 51, False, Sentinel94.Token94), ObjectConverter.mps), Sentinel94.nuw(FieldAccessor.mfa(reader, Placeholder.DecodeText("v{"), FieldAccessor.mev), 153, False, Sentinel94.Token94), ObjectConverter.mps), Sentinel94.nuw(FieldAccessor.mfa(reader, Placeholder.DecodeText("v{"), FieldAccessor.mev), 155, False, Sentinel94.Token94), ObjectConverter.mps), BoolConverter.mov) Then
                result = True
            End If
        End If
        ControlStateHelper.lzg(reader, ControlStateHelper.lxr)
        Return result
    End Function

    ''' <summary>
    ''' Starts at True and becomes False only when ButtonChecker.moq returns True for the field, so
    ''' the result depends solely on that one test.
    ''' </summary>
    Private Function CheckRecordExists(ByVal e As Long) As Boolean
        'checks the record table for the given id
        Dim reader As OleDbDataReader = Nothing
        Dim result As Boolean = True
        reader = Connections.ExecuteReader(TextComposer.mma(Placeholder.DecodeText(""), os.nit(e, os.nis), TextComposer.mlz), My.Settings.COFIDSConnectionString)
        CaseSensitivityDefaults.mjm(reader, CaseSensitivityDefaults.miw)
        If ButtonChecker.moq(FieldAccessor.mfa(reader, Placeholder.DecodeText(""), FieldAccessor.mev), True, False, ButtonChecker.mom) Then
            result = False
        End If
        ControlStateHelper.lzg(reader, ControlStateHelper.lxr)
        Return result
    End Function

    ''' <summary>
    ''' All three readers are opened before any is checked, and each decides exactly one image; any
    ''' image not chosen stays My.Resources.blank.
    ''' </summary>
    Private Sub ApplyCellIcons(ByVal e As Integer, ByVal o As Long, Optional ByVal p As Boolean = False)
        'sets the icons of the row, a reader per icon decides whether it is shown
        Dim emptyImage As Image = My.Resources.blank
        Dim warningImage As Image = My.Resources.blank
        Dim infoImage As Image = My.Resources.blank
        Dim statusImage As Image = My.Resources.blank
        Dim infoReader As OleDbDataReader = Connections.ExecuteReader(CallInfoFactory.mlt(Placeholder.DecodeText("lZSZ\K" & ChrW(31) & "jLZMzQKZMZ[" & ChrW(19) & ChrW(31) & "iZMVYVZ[" & ChrW(31) & "ympr" & ChrW(31) & "yPP[" & ChrW(31) & "hwzmz" & ChrW(31) & "v[" & ChrW(31) & ChrW(2) & ChrW(31)), os.nit(o, os.nis), Placeholder.DecodeText(""), CallInfoFactory.mls), My.Settings.COFIDSConnectionString)
        Dim warningReader As OleDbDataReader = Connections.ExecuteReader(CallInfoFactory.mlt(Placeholder.DecodeText("lZSZ\K" & ChrW(31) & "jLZMzQKZMZ[" & ChrW(19) & ChrW(31) & "iZMVYVZ[" & ChrW(31) & "ympr" & ChrW(31) & "yPP[" & ChrW(31) & "hwzmz" & ChrW(31) & "v[" & ChrW(31) & ChrW(2) & ChrW(31)), os.nit(o, os.nis), Placeholder.DecodeText(""), CallInfoFactory.mls), My.Settings.COFIDSConnectionString)
        Dim toxicReader As OleDbDataReader = Connections.ExecuteReader(TextComposer.mma(Placeholder.DecodeText(""), os.nit(o, os.nis), TextComposer.mlz), My.Settings.COFIDSConnectionString)
        Dim grid As DataGridView = dgvItems

        If CaseSensitivityDefaults.mjm(infoReader, CaseSensitivityDefaults.miv) Then
            infoImage = My.Resources.user_information
        End If
        ControlStateHelper.lzg(infoReader, ControlStateHelper.lxr)

        If CaseSensitivityDefaults.mjm(warningReader, CaseSensitivityDefaults.miv) Then
            warningImage = My.Resources.sign_warning
        End If
        ControlStateHelper.lzg(warningReader, ControlStateHelper.lxr)

        ' The toxic image takes precedence; CheckRecordExists runs only when the toxic reader
        ' gives no row, and it opens one more reader for the same value.
        If CaseSensitivityDefaults.mjm(toxicReader, CaseSensitivityDefaults.miv) Then
            statusImage = My.Resources.sign_warning_toxic
        ElseIf Not CheckRecordExists(o) Then
            statusImage = My.Resources.cookies_preferences
            deg.Visible = True
        End If
        ControlStateHelper.lzg(toxicReader, ControlStateHelper.lxr)

        ' The order of these two writes matters: the first sets the cell from the info and warning
        ' images, and the second reads that cell back and combines it with statusImage.
        CellImageSetter.mlj(CellLocator.mkw(grid, Placeholder.DecodeText("v\PQL"), e, CellLocator.mkv), AppConstants.kaj(infoImage, warningImage), CellImageSetter.mla)
        CellImageSetter.mlj(CellLocator.mkw(grid, Placeholder.DecodeText("v\PQL"), e, CellLocator.mkv), AppConstants.kaj(CellAccessor.mol(CellLocator.mkw(grid, Placeholder.DecodeText("v\PQL"), e, CellLocator.mkv), CellAccessor.moc), statusImage), CellImageSetter.mla)
    End Sub

    ''' <summary>
    ''' ResetGridRows runs in both branches, so icons and labels are refreshed even after the error
    ''' dialog.
    ''' </summary>
    Private Sub HandleLoad(ByVal e As Object, ByVal o As System.EventArgs)
        Dim grid As DataGridView = dgvItems
        If BoolConverter.mox(GridRowLookup.mpk(grid, GridRowLookup.mpj), BoolConverter.mot) Then
            DialogHelper.mlv(Placeholder.DecodeText("oSZ^LZ" & ChrW(31) & "LZSZ\K" & ChrW(31) & "^" & ChrW(31) & "I^SV[" & ChrW(31) & "vQXMZ[VZQK" & ChrW(17)), Placeholder.DecodeText("qP" & ChrW(31) & "vQXMZ[VZQK" & ChrW(31) & "lZSZ\KZ["), MessageBoxButtons.OK, MessageBoxIcon.Error, DialogHelper.mlu)
        Else
            PrepareGridRows()
            PopulateDetailFields()
        End If
        ResetGridRows()
    End Sub

End Class
End Namespace

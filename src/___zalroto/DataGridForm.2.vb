' Click handlers on this form open related windows, show a notice that depends on a setting, and
' turn cells of NutrientGrid into a one-row points table. The calculation reads NutrientGrid's
' current values and fills the grid of a fresh ParameterDialog. Several of those results are then
' summed, and the dialog is shown modally.
Namespace ___zalroto
Partial Public NotInheritable Class DataGridForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The language runs a Shared Sub New once, before the first instance or shared member is used,
    ''' so the resolver is set up before any handler runs.
    ''' </summary>
    Shared Sub New()
        AssemblyResolver.Initialize()
    End Sub

    Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Call ShowOrHide(True, Nothing)
    End Sub

    Private Sub OnLicenseInfoClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The message box appears only when the stored License setting matches the decoded value;
        ' otherwise the click does nothing.
        If My.Settings.License = Placeholder.DecodeText("{zrp") Then
            Dim _strMessage = Placeholder.DecodeText("")
            Dim _strCaption = "{zrp" & ChrW(31) & "rp{z"
            Call MessageBox.Show(_strMessage, Placeholder.DecodeText(_strCaption), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub OnOpenChildClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _New = New ChildReportForm

        ' The new form gets this form's MDI parent, so it opens as a sibling child window inside
        ' the same container.
        _New.MdiParent = MdiParent
        _New.Show()
    End Sub

    Private Sub OnFilterClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim IngrNutrCalc As New ParameterDialog
        Dim _fixedValue As Integer = 0
        With IngrNutrCalc.ResultGrid
            ' The column-4 value picks a fixed result: strictly between 31 and 37 gives 7,
            ' strictly between 40 and 46 gives 9, and anything else leaves 0. For example, 35
            ' gives 7 and 37 gives 0.
            If CDec(Me.NutrientGrid(Placeholder.DecodeText(""), 4).Value) > 31 And CDec(NutrientGrid(Placeholder.DecodeText(""), 4).Value) < 37 Then
                _fixedValue = 7
            ElseIf CDec(NutrientGrid(Placeholder.DecodeText(""), 4).Value) > 40 And CDec(NutrientGrid(Placeholder.DecodeText(""), 4).Value) < 46 Then
                _fixedValue = 9
            End If
            ' A row must be added first, so that row index 0 exists for every cell assignment
            ' below.
            .Rows.Add()
            .Item(Placeholder.DecodeText("zQZMXFt|^S"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 1).Value), 335, 10))
            .Item(Placeholder.DecodeText("l^Ky^K"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 7).Value), 1, 10))
            ' A zero means neither range matched, so this cell is calculated from column 4
            ' instead.
            If _fixedValue = 0 Then
                .Item(Placeholder.DecodeText("lJX^M"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 4).Value), 4.5D, 10))
            Else
                .Item(Placeholder.DecodeText("lJX^M"), 0).Value = _fixedValue
            End If
            ' Column 12 is multiplied by 1000 before it is turned into text for CalculatePoints.
            .Item(Placeholder.DecodeText("lP[VJR"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 12).Value * 1000), 90, 10))
            ' The UseAOACFibre setting only changes the second argument, 0.9 versus 0.7.
            If My.Settings.UseAOACFibre Then
                .Item(Placeholder.DecodeText("yV]MZ"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 11).Value), 0.9D, 5))
            Else
                .Item(Placeholder.DecodeText("yV]MZ"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 11).Value), 0.7D, 5))
            End If
            .Item(Placeholder.DecodeText("oMPKZVQ"), 0).Value = AppConstants.ToPointsText(ReservedModuleA.CalculatePoints(CStr(NutrientGrid(Placeholder.DecodeText(""), 2).Value), 1.6D, 5))
            .Item(Placeholder.DecodeText("yqi"), 0).Value = ReservedModuleA.PointsFromValue(AppConstants._energyFactor)
            ' Values from 1 up to, but not including, 5 are replaced by 2. For example, 3 becomes
            ' 2 and 5 stays 5.
            If .Item(Placeholder.DecodeText("yqi"), 0).Value >= 1 And .Item(Placeholder.DecodeText("yqi"), 0).Value < 5 Then
                .Item(Placeholder.DecodeText("yqi"), 0).Value = 2
            End If
            .Item(Placeholder.DecodeText("kPK^S~"), 0).Value = CDec(.Item(Placeholder.DecodeText("zQZMXFt|^S"), 0).Value) + CDec(.Item(Placeholder.DecodeText("l^Ky^K"), 0).Value) + CDec(.Item(Placeholder.DecodeText("lJX^M"), 0).Value + CDec(.Item(Placeholder.DecodeText("lP[VJR"), 0).Value))
            Dim _extraValue As Integer = 0
            ' The extra term is 0 when the first total is at least 10 and the value set above is
            ' under 5; otherwise it comes from another cell.
            If .Item(Placeholder.DecodeText("kPK^S~"), 0).Value >= 10 And .Item(Placeholder.DecodeText("yqi"), 0).Value < 5 Then
                _extraValue = 0
            Else
                _extraValue = CInt(.Item(Placeholder.DecodeText(""), 0).Value)
            End If
            .Item(Placeholder.DecodeText("kPK^S|"), 0).Value = CDec(.Item(Placeholder.DecodeText("yqi"), 0).Value) + CDec(.Item(Placeholder.DecodeText("yV]MZ"), 0).Value) + _extraValue
            ' The final cell is the first total minus the second. For example, 12 minus 4 stores
            ' 8.
            .Item(Placeholder.DecodeText("kPK^S"), 0).Value = CDec(.Item(Placeholder.DecodeText("kPK^S~"), 0).Value) - CDec(.Item(Placeholder.DecodeText("kPK^S|"), 0).Value)
        End With
        ' The dialog is shown only after every cell is filled, modal and owned by this form.
        IngrNutrCalc.ShowDialog(Me)

    End Sub
End Class
End Namespace

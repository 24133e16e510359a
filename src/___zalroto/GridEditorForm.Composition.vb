Namespace ___zalroto
Partial Public NotInheritable Class GridEditorForm
    Inherits Form

    ''' <summary>
    ''' A food's row header double-clicked opens that food's composition: its nutrient values per
    ''' 100 g, with its information, factors and notes tabs.
    ''' </summary>
    Private Sub ShowFoodComposition(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles dka.RowHeaderMouseDoubleClick
        Dim frm As New CompositionForm
        frm.cuf = CStr(dka.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value)
        frm.LastModifiedTicks = CLng(frm.cuf)
        frm.TotalAmount = 100
        frm.cue = 100
        frm.ctV = 100
        frm.ctX = CompositionForm.ViewState.Food
        frm.Text = CStr(dka.Item(Placeholder.DecodeText("yPP[q^RZ"), e.RowIndex).Value)
        frm.MdiParent = MdiParent
        frm.Show()
    End Sub

    ''' <summary>
    ''' Mono's grid raises no RowHeaderMouseDoubleClick: a double-click that hits a row header is
    ''' handed on to ShowFoodComposition as that event would be.
    ''' </summary>
    Private Sub OnGridMouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dka.MouseDoubleClick
        Dim hit As DataGridView.HitTestInfo = dka.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then ShowFoodComposition(sender, New DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X, e.Y, e))
    End Sub

End Class
End Namespace

' Lets a user print this form's nutrition values or send them out as text, either saved to an RTF
' file or typed into a new document of a COM automation host. Both the save and the export build
' one string the same way: the form's Text, then the fat, saturates, sugars, salt and calories
' boxes, each wrapped in decoded label and separator fragments. The two tool strip handlers merge
' this form's strip into the main container's strip and undo that merge.
Namespace ___zalroto
Public NotInheritable Class NutritionForm
    Private Sub MergeToolStrip(ByVal sender As Object, ByVal e As System.EventArgs)
        ToolStripManager.Merge(TrafficLightToolStrip, My.Forms.MainContainer.MainToolStrip)
    End Sub

    Private Sub RevertToolStrip(ByVal sender As Object, ByVal e As System.EventArgs)
        ToolStripManager.RevertMerge(My.Forms.MainContainer.MainToolStrip)
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        TrafficLightPrintForm.Print()
    End Sub

    Private Sub SaveToFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToFileButton.Click
        Dim result As String = String.Empty
        ' The string starts with the form caption; each following line adds one value box between
        ' decoded fragments.
        result = Text & Placeholder.DecodeText("2525")
        result = result & Placeholder.DecodeText("y~k" & ChrW(&H1F) & "66") & FatValueBox.Text & Placeholder.DecodeText("25")
        result = result & Placeholder.DecodeText("") & SaturatesValueBox.Text & Placeholder.DecodeText("25")
        result = result & Placeholder.DecodeText("") & SugarsValueBox.Text & Placeholder.DecodeText("25")
        result = result & Placeholder.DecodeText("l~sk" & ChrW(&H1F) & "66") & SaltValueBox.Text & Placeholder.DecodeText("2525")
        result = result & Placeholder.DecodeText("") & CaloriesValueBox.Text & Placeholder.DecodeText("25")
        ' Clearing first keeps text from an earlier save out of this file.
        SaveRichTextBox.Clear()
        SaveRichTextBox.AppendText(result)

        Dim dr As DialogResult
        With SaveDialog
            .Filter = "RTF|*.rtf"
            .DefaultExt = Placeholder.DecodeText("MKY")
            ' The suggested name is the form caption plus a decoded suffix.
            .FileName = Text & Placeholder.DecodeText(ChrW(&H11) & "MKY")
            .InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            dr = .ShowDialog

            ' The file is written only on OK, so cancelling the dialog writes nothing.
            If dr = Windows.Forms.DialogResult.OK Then
                SaveRichTextBox.SaveFile(.FileName)
            End If
        End With
    End Sub

    Private Sub ExportToWordButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToWordButton.Click
        Dim wordApp As IAutomationHost
        Dim newDocument As IItemHandle
        ' The host is late-bound from a decoded ProgID, and CType throws if the returned object
        ' cannot be cast to IAutomationHost.
        wordApp = CType(CreateObject(Placeholder.DecodeText("hPM[" & ChrW(&H11) & "~OOSV\^KVPQ"), Placeholder.DecodeText("")), IAutomationHost)
        ' Missing.Value fills each optional argument so the host uses its defaults.
        newDocument = wordApp.Documents.Add(Reflection.Missing.Value, Reflection.Missing.Value, Reflection.Missing.Value, Reflection.Missing.Value)

        Dim result As String = String.Empty
        result = Text & Placeholder.DecodeText("2525")
        result = result & Placeholder.DecodeText("y~k" & ChrW(&H1F) & "66") & FatValueBox.Text & Placeholder.DecodeText("2")
        result = result & Placeholder.DecodeText("l~kjm~kzl" & ChrW(&H1F) & "6") & SaturatesValueBox.Text & Placeholder.DecodeText("2")
        result = result & Placeholder.DecodeText("") & SugarsValueBox.Text & Placeholder.DecodeText("2")
        result = result & Placeholder.DecodeText("l~sk" & ChrW(&H1F) & "66") & SaltValueBox.Text & Placeholder.DecodeText("2525")
        result = result & Placeholder.DecodeText("") & CaloriesValueBox.Text & Placeholder.DecodeText("2")

        With wordApp
            .Selection.TypeText(result)
        End With
        ' The host is shown only after the text has been typed.
        wordApp.Visible = True
    End Sub

    Private Sub NutritionForm_FormClosing(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Me.Hide()
    End Sub
End Class
End Namespace

Namespace ___zalroto
    Partial NotInheritable Class ProgressForm
        Private Sub ProgressForm_Load(sender As Object, e As EventArgs)

        End Sub

        Private Sub ProgressForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
            Hide()
        End Sub
    End Class
End Namespace

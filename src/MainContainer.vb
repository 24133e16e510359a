''' <summary>
''' The MDI shell: every window of the program opens inside it.
''' </summary>
Public Class MainContainer

    ''' <summary>
    ''' Checks the licence; when it is refused the program runs unlicensed.
    ''' </summary>
    Private Sub MainContainer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim manager As New LicenseManager()
        If Not manager.GetLicenseInfo().IsRegistered Then
            My.Settings.License = Placeholder.DecodeText("{zrp")
            Text = Text & " (unlicensed)"
        End If
        tsslHelp.Text = "Ready"
        'the reports folder whose CustomReport files the recipe window shows as buttons
        AppConstants._licenseKey = Application.StartupPath
        NewRecipe()
    End Sub

    ''' <summary>
    ''' Opens a new, empty recipe window.
    ''' </summary>
    Private Sub NewRecipe()
        Dim recipe As New ___zalroto.MainForm()
        recipe.MdiParent = Me
        recipe.Show()
    End Sub

    Private Sub NewRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewRecipeToolStripMenuItem.Click, NewRecipeToolStripButton.Click
        NewRecipe()
    End Sub

    Private Sub FoodListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FoodListToolStripMenuItem.Click
        Dim editor As New GridEditorForm()
        editor.MdiParent = Me
        editor.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

End Class

''' <summary>The start: the shell opens with its tool strip and status bar, unlicensed.</summary>
<TestFixture>
Public Class StartTests

    <Test>
    Public Sub ShellOpensUnlicensedWithToolStripAndStatusBar()
        Dim app As New My.MyApplication()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim shell As MainContainer = DirectCast(GetType(My.MyApplication).GetProperty("MainForm", flags).GetValue(app), MainContainer)
        shell.Show()
        Application.DoEvents()
        Try
            Assert.That(shell.IsMdiContainer, [Is].True)
            Assert.That(shell.MainToolStrip.Visible, [Is].True)
            Assert.That(shell.StatusStripMain.Items(Placeholder.DecodeText("KLLSwZSO")), [Is].SameAs(shell.tsslHelp))
            Assert.That(shell.Text, Does.EndWith("(unlicensed)"))
            Assert.That(My.MySettings.Default.License, [Is].EqualTo(Placeholder.DecodeText("{zrp")))
        Finally
            shell.Close()
        End Try
    End Sub

End Class

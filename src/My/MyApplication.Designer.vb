Namespace My

    Partial Friend Class MyApplication

        Private WithEvents fError As ErrorReporter
        Private mMessageText As String
        Private mDetailText As String
        Private mSourceText As String
        Private mTitleText As String

        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Private Sub ApplicationEventHandler(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        Private Sub ProcessMessage(ByVal message As String)
            Sentinel22.Execute(message, Sentinel22.Token22)
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.MainContainer
        End Sub
    End Class
End Namespace

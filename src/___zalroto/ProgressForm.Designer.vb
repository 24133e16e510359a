Namespace ___zalroto
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial NotInheritable Class ProgressForm
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.ProgressBarControl = New System.Windows.Forms.ProgressBar()
            Me.StatusLabel = New System.Windows.Forms.Label()
            Me.SuspendLayout()
            '
            'ProgressBarControl
            '
            Me.ProgressBarControl.Location = New System.Drawing.Point(12, 32)
            Me.ProgressBarControl.Name = "ProgressBarControl"
            Me.ProgressBarControl.Size = New System.Drawing.Size(360, 23)
            Me.ProgressBarControl.TabIndex = 0
            '
            'StatusLabel
            '
            Me.StatusLabel.AutoSize = True
            Me.StatusLabel.Location = New System.Drawing.Point(12, 9)
            Me.StatusLabel.Name = "StatusLabel"
            Me.StatusLabel.Size = New System.Drawing.Size(0, 13)
            Me.StatusLabel.TabIndex = 1
            '
            'ProgressForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(384, 67)
            Me.ControlBox = False
            Me.Controls.Add(Me.StatusLabel)
            Me.Controls.Add(Me.ProgressBarControl)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.Name = "ProgressForm"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            AddHandler Me.Load, AddressOf Me.ProgressForm_Load
            AddHandler Me.FormClosing, AddressOf Me.ProgressForm_FormClosing
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

        Friend WithEvents ProgressBarControl As System.Windows.Forms.ProgressBar
        Friend WithEvents StatusLabel As Label
    End Class
End Namespace

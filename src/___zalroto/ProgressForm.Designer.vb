Namespace ___zalroto
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial NotInheritable Class ProgressForm
        Inherits System.Windows.Forms.Form

        Private components As System.ComponentModel.IContainer

        Friend WithEvents ProgressBarControl As System.Windows.Forms.ProgressBar
        Friend WithEvents StatusLabel As Label
    End Class
End Namespace

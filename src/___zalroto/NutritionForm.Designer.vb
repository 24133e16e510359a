Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NutritionForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents CaloriesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents SaltValueBox As System.Windows.Forms.TextBox
    Friend WithEvents SugarsValueBox As System.Windows.Forms.TextBox
    Friend WithEvents SaturatesValueBox As System.Windows.Forms.TextBox
    Friend WithEvents FatValueBox As System.Windows.Forms.TextBox
    Friend WithEvents CaloriesBox As System.Windows.Forms.TextBox
    Friend WithEvents SaltBox As System.Windows.Forms.TextBox
    Friend WithEvents SugarsBox As System.Windows.Forms.TextBox
    Friend WithEvents SaturatesBox As System.Windows.Forms.TextBox
    Friend WithEvents FatBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabelOne As System.Windows.Forms.Label
    Friend WithEvents CaptionLabelTwo As System.Windows.Forms.Label
    Friend WithEvents CaptionLabelThree As System.Windows.Forms.Label
    Friend WithEvents PerServingsLabel As System.Windows.Forms.Label
    Friend WithEvents ShapeHost As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents BackgroundRect As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents BorderRect As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RedKeyRect As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents AmberKeyRect As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GreenKeyRect As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents TrafficLightPrintForm As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents TrafficLightToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExportToWordButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToFileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
End Class
End Namespace

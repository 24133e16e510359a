Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NutritionForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.CaloriesValueBox = New System.Windows.Forms.TextBox()
        Me.SaltValueBox = New System.Windows.Forms.TextBox()
        Me.SugarsValueBox = New System.Windows.Forms.TextBox()
        Me.SaturatesValueBox = New System.Windows.Forms.TextBox()
        Me.FatValueBox = New System.Windows.Forms.TextBox()
        Me.CaloriesBox = New System.Windows.Forms.TextBox()
        Me.SaltBox = New System.Windows.Forms.TextBox()
        Me.SugarsBox = New System.Windows.Forms.TextBox()
        Me.SaturatesBox = New System.Windows.Forms.TextBox()
        Me.FatBox = New System.Windows.Forms.TextBox()
        Me.CaptionLabelOne = New System.Windows.Forms.Label()
        Me.CaptionLabelTwo = New System.Windows.Forms.Label()
        Me.CaptionLabelThree = New System.Windows.Forms.Label()
        Me.PerServingsLabel = New System.Windows.Forms.Label()
        Me.ShapeHost = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GreenKeyRect = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.AmberKeyRect = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RedKeyRect = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BackgroundRect = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.BorderRect = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.TrafficLightPrintForm = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.TrafficLightToolStrip = New System.Windows.Forms.ToolStrip()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.FirstSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToFileButton = New System.Windows.Forms.ToolStripButton()
        Me.SecondSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToWordButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.MainPanel.SuspendLayout()
        Me.TrafficLightToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.White
        Me.MainPanel.Controls.Add(Me.CaloriesValueBox)
        Me.MainPanel.Controls.Add(Me.FatValueBox)
        Me.MainPanel.Controls.Add(Me.SaturatesValueBox)
        Me.MainPanel.Controls.Add(Me.SugarsValueBox)
        Me.MainPanel.Controls.Add(Me.SaltValueBox)
        Me.MainPanel.Controls.Add(Me.CaloriesBox)
        Me.MainPanel.Controls.Add(Me.FatBox)
        Me.MainPanel.Controls.Add(Me.SaturatesBox)
        Me.MainPanel.Controls.Add(Me.SugarsBox)
        Me.MainPanel.Controls.Add(Me.SaltBox)
        Me.MainPanel.Controls.Add(Me.CaptionLabelOne)
        Me.MainPanel.Controls.Add(Me.CaptionLabelTwo)
        Me.MainPanel.Controls.Add(Me.CaptionLabelThree)
        Me.MainPanel.Controls.Add(Me.PerServingsLabel)
        Me.MainPanel.Controls.Add(Me.ShapeHost)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(584, 240)
        Me.MainPanel.TabIndex = 0
        '
        'CaloriesBox
        '
        Me.CaloriesBox.BackColor = System.Drawing.Color.White
        Me.CaloriesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CaloriesBox.Location = New System.Drawing.Point(24, 48)
        Me.CaloriesBox.Name = "CaloriesBox"
        Me.CaloriesBox.ReadOnly = True
        Me.CaloriesBox.Size = New System.Drawing.Size(100, 22)
        Me.CaloriesBox.TabIndex = 1
        Me.CaloriesBox.TabStop = False
        Me.CaloriesBox.Text = "Energy"
        Me.CaloriesBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FatBox
        '
        Me.FatBox.BackColor = System.Drawing.Color.White
        Me.FatBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FatBox.Location = New System.Drawing.Point(130, 48)
        Me.FatBox.Name = "FatBox"
        Me.FatBox.ReadOnly = True
        Me.FatBox.Size = New System.Drawing.Size(100, 22)
        Me.FatBox.TabIndex = 2
        Me.FatBox.TabStop = False
        Me.FatBox.Text = "Fat"
        Me.FatBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SaturatesBox
        '
        Me.SaturatesBox.BackColor = System.Drawing.Color.White
        Me.SaturatesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SaturatesBox.Location = New System.Drawing.Point(236, 48)
        Me.SaturatesBox.Name = "SaturatesBox"
        Me.SaturatesBox.ReadOnly = True
        Me.SaturatesBox.Size = New System.Drawing.Size(100, 22)
        Me.SaturatesBox.TabIndex = 3
        Me.SaturatesBox.TabStop = False
        Me.SaturatesBox.Text = "Saturates"
        Me.SaturatesBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SugarsBox
        '
        Me.SugarsBox.BackColor = System.Drawing.Color.White
        Me.SugarsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SugarsBox.Location = New System.Drawing.Point(342, 48)
        Me.SugarsBox.Name = "SugarsBox"
        Me.SugarsBox.ReadOnly = True
        Me.SugarsBox.Size = New System.Drawing.Size(100, 22)
        Me.SugarsBox.TabIndex = 4
        Me.SugarsBox.TabStop = False
        Me.SugarsBox.Text = "Sugars"
        Me.SugarsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SaltBox
        '
        Me.SaltBox.BackColor = System.Drawing.Color.White
        Me.SaltBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SaltBox.Location = New System.Drawing.Point(448, 48)
        Me.SaltBox.Name = "SaltBox"
        Me.SaltBox.ReadOnly = True
        Me.SaltBox.Size = New System.Drawing.Size(100, 22)
        Me.SaltBox.TabIndex = 5
        Me.SaltBox.TabStop = False
        Me.SaltBox.Text = "Salt"
        Me.SaltBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CaloriesValueBox
        '
        Me.CaloriesValueBox.BackColor = System.Drawing.Color.White
        Me.CaloriesValueBox.Location = New System.Drawing.Point(24, 72)
        Me.CaloriesValueBox.Multiline = True
        Me.CaloriesValueBox.Name = "CaloriesValueBox"
        Me.CaloriesValueBox.ReadOnly = True
        Me.CaloriesValueBox.Size = New System.Drawing.Size(100, 44)
        Me.CaloriesValueBox.TabIndex = 6
        Me.CaloriesValueBox.TabStop = False
        Me.CaloriesValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FatValueBox
        '
        Me.FatValueBox.BackColor = System.Drawing.Color.White
        Me.FatValueBox.Location = New System.Drawing.Point(130, 72)
        Me.FatValueBox.Multiline = True
        Me.FatValueBox.Name = "FatValueBox"
        Me.FatValueBox.ReadOnly = True
        Me.FatValueBox.Size = New System.Drawing.Size(100, 44)
        Me.FatValueBox.TabIndex = 7
        Me.FatValueBox.TabStop = False
        Me.FatValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SaturatesValueBox
        '
        Me.SaturatesValueBox.BackColor = System.Drawing.Color.White
        Me.SaturatesValueBox.Location = New System.Drawing.Point(236, 72)
        Me.SaturatesValueBox.Multiline = True
        Me.SaturatesValueBox.Name = "SaturatesValueBox"
        Me.SaturatesValueBox.ReadOnly = True
        Me.SaturatesValueBox.Size = New System.Drawing.Size(100, 44)
        Me.SaturatesValueBox.TabIndex = 8
        Me.SaturatesValueBox.TabStop = False
        Me.SaturatesValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SugarsValueBox
        '
        Me.SugarsValueBox.BackColor = System.Drawing.Color.White
        Me.SugarsValueBox.Location = New System.Drawing.Point(342, 72)
        Me.SugarsValueBox.Multiline = True
        Me.SugarsValueBox.Name = "SugarsValueBox"
        Me.SugarsValueBox.ReadOnly = True
        Me.SugarsValueBox.Size = New System.Drawing.Size(100, 44)
        Me.SugarsValueBox.TabIndex = 9
        Me.SugarsValueBox.TabStop = False
        Me.SugarsValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SaltValueBox
        '
        Me.SaltValueBox.BackColor = System.Drawing.Color.White
        Me.SaltValueBox.Location = New System.Drawing.Point(448, 72)
        Me.SaltValueBox.Multiline = True
        Me.SaltValueBox.Name = "SaltValueBox"
        Me.SaltValueBox.ReadOnly = True
        Me.SaltValueBox.Size = New System.Drawing.Size(100, 44)
        Me.SaltValueBox.TabIndex = 10
        Me.SaltValueBox.TabStop = False
        Me.SaltValueBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PerServingsLabel
        '
        Me.PerServingsLabel.AutoSize = True
        Me.PerServingsLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.PerServingsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.PerServingsLabel.Location = New System.Drawing.Point(24, 22)
        Me.PerServingsLabel.Name = "PerServingsLabel"
        Me.PerServingsLabel.Size = New System.Drawing.Size(150, 16)
        Me.PerServingsLabel.TabIndex = 11
        Me.PerServingsLabel.Text = "Each portion contains"
        '
        'CaptionLabelOne
        '
        Me.CaptionLabelOne.AutoSize = True
        Me.CaptionLabelOne.BackColor = System.Drawing.Color.Gainsboro
        Me.CaptionLabelOne.Location = New System.Drawing.Point(24, 126)
        Me.CaptionLabelOne.Name = "CaptionLabelOne"
        Me.CaptionLabelOne.Size = New System.Drawing.Size(200, 13)
        Me.CaptionLabelOne.TabIndex = 12
        Me.CaptionLabelOne.Text = "% of an adult's reference intake"
        '
        'CaptionLabelTwo
        '
        Me.CaptionLabelTwo.AutoSize = True
        Me.CaptionLabelTwo.BackColor = System.Drawing.Color.White
        Me.CaptionLabelTwo.Location = New System.Drawing.Point(24, 168)
        Me.CaptionLabelTwo.Name = "CaptionLabelTwo"
        Me.CaptionLabelTwo.Size = New System.Drawing.Size(300, 13)
        Me.CaptionLabelTwo.TabIndex = 13
        Me.CaptionLabelTwo.Text = "Colours from the traffic light limits"
        '
        'CaptionLabelThree
        '
        Me.CaptionLabelThree.AutoSize = True
        Me.CaptionLabelThree.BackColor = System.Drawing.Color.White
        Me.CaptionLabelThree.Location = New System.Drawing.Point(84, 200)
        Me.CaptionLabelThree.Name = "CaptionLabelThree"
        Me.CaptionLabelThree.Size = New System.Drawing.Size(200, 13)
        Me.CaptionLabelThree.TabIndex = 14
        Me.CaptionLabelThree.Text = "High / Medium / Low"
        '
        'ShapeHost
        '
        Me.ShapeHost.Location = New System.Drawing.Point(0, 0)
        Me.ShapeHost.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeHost.Name = "ShapeHost"
        Me.ShapeHost.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.BorderRect, Me.BackgroundRect, Me.RedKeyRect, Me.AmberKeyRect, Me.GreenKeyRect})
        Me.ShapeHost.Size = New System.Drawing.Size(584, 240)
        Me.ShapeHost.TabIndex = 15
        Me.ShapeHost.TabStop = False
        '
        'BorderRect
        '
        Me.BorderRect.BorderColor = System.Drawing.Color.Black
        Me.BorderRect.BorderWidth = 2
        Me.BorderRect.Location = New System.Drawing.Point(8, 8)
        Me.BorderRect.Name = "BorderRect"
        Me.BorderRect.Size = New System.Drawing.Size(566, 220)
        '
        'BackgroundRect
        '
        Me.BackgroundRect.BorderColor = System.Drawing.Color.DimGray
        Me.BackgroundRect.FillColor = System.Drawing.Color.Gainsboro
        Me.BackgroundRect.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.BackgroundRect.Location = New System.Drawing.Point(16, 16)
        Me.BackgroundRect.Name = "BackgroundRect"
        Me.BackgroundRect.Size = New System.Drawing.Size(550, 132)
        '
        'RedKeyRect
        '
        Me.RedKeyRect.FillColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.RedKeyRect.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RedKeyRect.Location = New System.Drawing.Point(24, 198)
        Me.RedKeyRect.Name = "RedKeyRect"
        Me.RedKeyRect.Size = New System.Drawing.Size(16, 16)
        '
        'AmberKeyRect
        '
        Me.AmberKeyRect.FillColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.AmberKeyRect.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.AmberKeyRect.Location = New System.Drawing.Point(42, 198)
        Me.AmberKeyRect.Name = "AmberKeyRect"
        Me.AmberKeyRect.Size = New System.Drawing.Size(16, 16)
        '
        'GreenKeyRect
        '
        Me.GreenKeyRect.FillColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GreenKeyRect.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.GreenKeyRect.Location = New System.Drawing.Point(60, 198)
        Me.GreenKeyRect.Name = "GreenKeyRect"
        Me.GreenKeyRect.Size = New System.Drawing.Size(16, 16)
        '
        'TrafficLightPrintForm
        '
        Me.TrafficLightPrintForm.DocumentName = "TrafficLightLabel"
        Me.TrafficLightPrintForm.Form = Me
        Me.TrafficLightPrintForm.PrintFileName = Nothing
        '
        'TrafficLightToolStrip
        '
        Me.TrafficLightToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintButton, Me.FirstSeparator, Me.SaveToFileButton, Me.SecondSeparator, Me.ExportToWordButton})
        Me.TrafficLightToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.TrafficLightToolStrip.Name = "TrafficLightToolStrip"
        Me.TrafficLightToolStrip.Size = New System.Drawing.Size(584, 25)
        Me.TrafficLightToolStrip.TabIndex = 1
        Me.TrafficLightToolStrip.Visible = False
        '
        'PrintButton
        '
        Me.PrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Text = "Print"
        '
        'FirstSeparator
        '
        Me.FirstSeparator.Name = "FirstSeparator"
        '
        'SaveToFileButton
        '
        Me.SaveToFileButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToFileButton.Name = "SaveToFileButton"
        Me.SaveToFileButton.Text = "Save to File"
        '
        'SecondSeparator
        '
        Me.SecondSeparator.Name = "SecondSeparator"
        '
        'ExportToWordButton
        '
        Me.ExportToWordButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExportToWordButton.Name = "ExportToWordButton"
        Me.ExportToWordButton.Text = "Export to Word"
        '
        'SaveRichTextBox
        '
        Me.SaveRichTextBox.Location = New System.Drawing.Point(0, 0)
        Me.SaveRichTextBox.Name = "SaveRichTextBox"
        Me.SaveRichTextBox.Size = New System.Drawing.Size(10, 10)
        Me.SaveRichTextBox.TabIndex = 2
        Me.SaveRichTextBox.Visible = False
        '
        'NutritionForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(584, 240)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.SaveRichTextBox)
        Me.Controls.Add(Me.TrafficLightToolStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "NutritionForm"
        Me.Text = "Traffic Light Label"
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        Me.TrafficLightToolStrip.ResumeLayout(False)
        Me.TrafficLightToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

        AddHandler Me.Activated, AddressOf Me.MergeToolStrip
        AddHandler Me.Deactivate, AddressOf Me.RevertToolStrip
        AddHandler Me.FormClosing, AddressOf Me.NutritionForm_FormClosing
    End Sub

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

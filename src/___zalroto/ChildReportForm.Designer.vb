Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChildReportForm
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
        Me.ReportToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TrafficLightButton = New System.Windows.Forms.ToolStripButton()
        Me.ReportNameLabel = New System.Windows.Forms.Label()
        Me.ResultsGrid = New System.Windows.Forms.DataGridView()
        Me.NutrientColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Per100gColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntakePer100gColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PerPortionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntakePerPortionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportToolStrip.SuspendLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportToolStrip
        '
        Me.ReportToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrafficLightButton})
        Me.ReportToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ReportToolStrip.Name = "ReportToolStrip"
        Me.ReportToolStrip.Size = New System.Drawing.Size(544, 25)
        Me.ReportToolStrip.TabIndex = 0
        '
        'TrafficLightButton
        '
        Me.TrafficLightButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TrafficLightButton.Enabled = False
        Me.TrafficLightButton.Name = "TrafficLightButton"
        Me.TrafficLightButton.Text = "Traffic Light Label"
        '
        'ReportNameLabel
        '
        Me.ReportNameLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReportNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ReportNameLabel.Location = New System.Drawing.Point(0, 25)
        Me.ReportNameLabel.Name = "ReportNameLabel"
        Me.ReportNameLabel.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.ReportNameLabel.Size = New System.Drawing.Size(544, 24)
        Me.ReportNameLabel.TabIndex = 1
        Me.ReportNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.AllowUserToDeleteRows = False
        Me.ResultsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NutrientColumn, Me.Per100gColumn, Me.IntakePer100gColumn, Me.PerPortionColumn, Me.IntakePerPortionColumn})
        Me.ResultsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 49)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.RowHeadersVisible = False
        Me.ResultsGrid.Size = New System.Drawing.Size(544, 163)
        Me.ResultsGrid.TabIndex = 2
        '
        'NutrientColumn
        '
        Me.NutrientColumn.HeaderText = "Nutrient"
        Me.NutrientColumn.Name = "NutrientColumn"
        '
        'Per100gColumn
        '
        Me.Per100gColumn.HeaderText = "Per 100 g"
        Me.Per100gColumn.Name = "Per100gColumn"
        '
        'IntakePer100gColumn
        '
        Me.IntakePer100gColumn.HeaderText = "% RI per 100 g"
        Me.IntakePer100gColumn.Name = "IntakePer100gColumn"
        '
        'PerPortionColumn
        '
        Me.PerPortionColumn.HeaderText = "Per portion"
        Me.PerPortionColumn.Name = "PerPortionColumn"
        '
        'IntakePerPortionColumn
        '
        Me.IntakePerPortionColumn.HeaderText = "% RI per portion"
        Me.IntakePerPortionColumn.Name = "IntakePerPortionColumn"
        '
        'ChildReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 212)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.ReportNameLabel)
        Me.Controls.Add(Me.ReportToolStrip)
        Me.Name = "ChildReportForm"
        Me.ReportToolStrip.ResumeLayout(False)
        Me.ReportToolStrip.PerformLayout()
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents ReportToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents TrafficLightButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportNameLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents NutrientColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Per100gColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntakePer100gColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PerPortionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntakePerPortionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace

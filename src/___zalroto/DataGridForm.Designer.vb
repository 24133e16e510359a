Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DataGridForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FormToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ReferenceIntakesButton = New System.Windows.Forms.ToolStripButton()
        Me.ProfileButton = New System.Windows.Forms.ToolStripButton()
        Me.ReportButton = New System.Windows.Forms.ToolStripButton()
        Me.LicenceButton = New System.Windows.Forms.ToolStripButton()
        Me.NutrientSplit = New System.Windows.Forms.SplitContainer()
        Me.NutrientGrid = New System.Windows.Forms.DataGridView()
        Me.NutrientNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NutrientUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Per100gColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PerRecipeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dlG = New System.Windows.Forms.DataGridView()
        Me.PortionNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PortionUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PerPortionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormToolStrip.SuspendLayout()
        CType(Me.NutrientSplit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NutrientSplit.Panel1.SuspendLayout()
        Me.NutrientSplit.Panel2.SuspendLayout()
        Me.NutrientSplit.SuspendLayout()
        CType(Me.NutrientGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dlG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormToolStrip
        '
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReferenceIntakesButton, Me.ProfileButton, Me.ReportButton, Me.LicenceButton})
        Me.FormToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FormToolStrip.Name = "FormToolStrip"
        Me.FormToolStrip.Size = New System.Drawing.Size(720, 25)
        Me.FormToolStrip.TabIndex = 0
        '
        'ReferenceIntakesButton
        '
        Me.ReferenceIntakesButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReferenceIntakesButton.Name = "ReferenceIntakesButton"
        Me.ReferenceIntakesButton.Text = "Reference Intakes"
        '
        'ProfileButton
        '
        Me.ProfileButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ProfileButton.Name = "ProfileButton"
        Me.ProfileButton.Text = "Nutrient Profile"
        '
        'ReportButton
        '
        Me.ReportButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportButton.Name = "ReportButton"
        Me.ReportButton.Text = "Report"
        '
        'LicenceButton
        '
        Me.LicenceButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LicenceButton.Name = "LicenceButton"
        Me.LicenceButton.Text = "Licence"
        '
        'NutrientSplit
        '
        Me.NutrientSplit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NutrientSplit.Location = New System.Drawing.Point(0, 25)
        Me.NutrientSplit.Name = "NutrientSplit"
        '
        'NutrientSplit.Panel1
        '
        Me.NutrientSplit.Panel1.Controls.Add(Me.NutrientGrid)
        '
        'NutrientSplit.Panel2
        '
        Me.NutrientSplit.Panel2.Controls.Add(Me.dlG)
        Me.NutrientSplit.Size = New System.Drawing.Size(720, 511)
        Me.NutrientSplit.SplitterDistance = 420
        Me.NutrientSplit.TabIndex = 1
        '
        'NutrientGrid
        '
        Me.NutrientGrid.AllowUserToAddRows = False
        Me.NutrientGrid.AllowUserToDeleteRows = False
        Me.NutrientGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NutrientGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NutrientNameColumn, Me.NutrientUnitColumn, Me.Per100gColumn, Me.PerRecipeColumn})
        Me.NutrientGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NutrientGrid.Location = New System.Drawing.Point(0, 0)
        Me.NutrientGrid.Name = "NutrientGrid"
        Me.NutrientGrid.ReadOnly = True
        Me.NutrientGrid.RowHeadersVisible = False
        Me.NutrientGrid.Size = New System.Drawing.Size(420, 511)
        Me.NutrientGrid.TabIndex = 0
        '
        'NutrientNameColumn
        '
        Me.NutrientNameColumn.HeaderText = "Nutrient"
        Me.NutrientNameColumn.Name = "NutrientNameColumn"
        Me.NutrientNameColumn.ReadOnly = True
        Me.NutrientNameColumn.Width = 160
        '
        'NutrientUnitColumn
        '
        Me.NutrientUnitColumn.HeaderText = "Unit"
        Me.NutrientUnitColumn.Name = "NutrientUnitColumn"
        Me.NutrientUnitColumn.ReadOnly = True
        Me.NutrientUnitColumn.Width = 50
        '
        'Per100gColumn
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "0.###"
        Me.Per100gColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.Per100gColumn.HeaderText = "Per 100 g"
        Me.Per100gColumn.Name = "Per100gColumn"
        Me.Per100gColumn.ReadOnly = True
        Me.Per100gColumn.Width = 90
        '
        'PerRecipeColumn
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "0.###"
        Me.PerRecipeColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PerRecipeColumn.HeaderText = "In recipe"
        Me.PerRecipeColumn.Name = "PerRecipeColumn"
        Me.PerRecipeColumn.ReadOnly = True
        Me.PerRecipeColumn.Width = 90
        '
        'dlG
        '
        Me.dlG.AllowUserToAddRows = False
        Me.dlG.AllowUserToDeleteRows = False
        Me.dlG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dlG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PortionNameColumn, Me.PortionUnitColumn, Me.PerPortionColumn})
        Me.dlG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dlG.Location = New System.Drawing.Point(0, 0)
        Me.dlG.Name = "dlG"
        Me.dlG.ReadOnly = True
        Me.dlG.RowHeadersVisible = False
        Me.dlG.Size = New System.Drawing.Size(296, 511)
        Me.dlG.TabIndex = 0
        '
        'PortionNameColumn
        '
        Me.PortionNameColumn.HeaderText = "Nutrient"
        Me.PortionNameColumn.Name = "PortionNameColumn"
        Me.PortionNameColumn.ReadOnly = True
        Me.PortionNameColumn.Width = 160
        '
        'PortionUnitColumn
        '
        Me.PortionUnitColumn.HeaderText = "Unit"
        Me.PortionUnitColumn.Name = "PortionUnitColumn"
        Me.PortionUnitColumn.ReadOnly = True
        Me.PortionUnitColumn.Width = 50
        '
        'PerPortionColumn
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "0.###"
        Me.PerPortionColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PerPortionColumn.HeaderText = "Per portion"
        Me.PerPortionColumn.Name = Placeholder.DecodeText("\PSoPMKVPQ")
        Me.PerPortionColumn.ReadOnly = True
        Me.PerPortionColumn.Width = 80
        '
        'DataGridForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 536)
        Me.Controls.Add(Me.NutrientSplit)
        Me.Controls.Add(Me.FormToolStrip)
        Me.Name = "DataGridForm"
        Me.Text = "DataGridForm"
        Me.FormToolStrip.ResumeLayout(False)
        Me.FormToolStrip.PerformLayout()
        Me.NutrientSplit.Panel1.ResumeLayout(False)
        Me.NutrientSplit.Panel2.ResumeLayout(False)
        CType(Me.NutrientSplit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NutrientSplit.ResumeLayout(False)
        CType(Me.NutrientGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dlG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        '
        'The handlers of DataGridForm.2.vb
        '
        AddHandler Me.ReferenceIntakesButton.Click, AddressOf Me.OnRefreshClick
        AddHandler Me.ProfileButton.Click, AddressOf Me.OnFilterClick
        AddHandler Me.ReportButton.Click, AddressOf Me.OnOpenChildClick
        AddHandler Me.LicenceButton.Click, AddressOf Me.OnLicenseInfoClick

    End Sub

    Friend WithEvents FormToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ReferenceIntakesButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProfileButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LicenceButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NutrientSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents NutrientGrid As System.Windows.Forms.DataGridView
    Friend WithEvents NutrientNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NutrientUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Per100gColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PerRecipeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dlG As System.Windows.Forms.DataGridView
    Friend WithEvents PortionNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortionUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PerPortionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace

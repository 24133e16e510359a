Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ParameterDialog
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
        Me.ResultGrid = New System.Windows.Forms.DataGridView()
        Me.EnergyPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatFatPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SugarsPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SodiumPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FibrePointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProteinPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FruitVegNutsPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.APointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CPointsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScoreColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseButton = New System.Windows.Forms.Button()
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ResultGrid
        '
        Me.ResultGrid.AllowUserToAddRows = False
        Me.ResultGrid.AllowUserToDeleteRows = False
        Me.ResultGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResultGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EnergyPointsColumn, Me.SatFatPointsColumn, Me.SugarsPointsColumn, Me.SodiumPointsColumn, Me.FibrePointsColumn, Me.ProteinPointsColumn, Me.FruitVegNutsPointsColumn, Me.APointsColumn, Me.CPointsColumn, Me.ScoreColumn})
        Me.ResultGrid.Location = New System.Drawing.Point(12, 12)
        Me.ResultGrid.Name = "ResultGrid"
        Me.ResultGrid.ReadOnly = True
        Me.ResultGrid.RowHeadersVisible = False
        Me.ResultGrid.Size = New System.Drawing.Size(660, 60)
        Me.ResultGrid.TabIndex = 0
        '
        'EnergyPointsColumn
        '
        Me.EnergyPointsColumn.HeaderText = "Energy"
        Me.EnergyPointsColumn.Name = Placeholder.DecodeText("zQZMXFt|^S")
        Me.EnergyPointsColumn.ReadOnly = True
        Me.EnergyPointsColumn.Width = 66
        '
        'SatFatPointsColumn
        '
        Me.SatFatPointsColumn.HeaderText = "Sat. fat"
        Me.SatFatPointsColumn.Name = Placeholder.DecodeText("l^Ky^K")
        Me.SatFatPointsColumn.ReadOnly = True
        Me.SatFatPointsColumn.Width = 66
        '
        'SugarsPointsColumn
        '
        Me.SugarsPointsColumn.HeaderText = "Sugars"
        Me.SugarsPointsColumn.Name = Placeholder.DecodeText("lJX^M")
        Me.SugarsPointsColumn.ReadOnly = True
        Me.SugarsPointsColumn.Width = 66
        '
        'SodiumPointsColumn
        '
        Me.SodiumPointsColumn.HeaderText = "Sodium"
        Me.SodiumPointsColumn.Name = Placeholder.DecodeText("lP[VJR")
        Me.SodiumPointsColumn.ReadOnly = True
        Me.SodiumPointsColumn.Width = 66
        '
        'FibrePointsColumn
        '
        Me.FibrePointsColumn.HeaderText = "Fibre"
        Me.FibrePointsColumn.Name = Placeholder.DecodeText("yV]MZ")
        Me.FibrePointsColumn.ReadOnly = True
        Me.FibrePointsColumn.Width = 66
        '
        'ProteinPointsColumn
        '
        Me.ProteinPointsColumn.HeaderText = "Protein"
        Me.ProteinPointsColumn.Name = Placeholder.DecodeText("oMPKZVQ")
        Me.ProteinPointsColumn.ReadOnly = True
        Me.ProteinPointsColumn.Width = 66
        '
        'FruitVegNutsPointsColumn
        '
        Me.FruitVegNutsPointsColumn.HeaderText = "Fruit, veg, nuts"
        Me.FruitVegNutsPointsColumn.Name = Placeholder.DecodeText("yqi")
        Me.FruitVegNutsPointsColumn.ReadOnly = True
        Me.FruitVegNutsPointsColumn.Width = 66
        '
        'APointsColumn
        '
        Me.APointsColumn.HeaderText = "A points"
        Me.APointsColumn.Name = Placeholder.DecodeText("kPK^S~")
        Me.APointsColumn.ReadOnly = True
        Me.APointsColumn.Width = 66
        '
        'CPointsColumn
        '
        Me.CPointsColumn.HeaderText = "C points"
        Me.CPointsColumn.Name = Placeholder.DecodeText("kPK^S|")
        Me.CPointsColumn.ReadOnly = True
        Me.CPointsColumn.Width = 66
        '
        'ScoreColumn
        '
        Me.ScoreColumn.HeaderText = "Score"
        Me.ScoreColumn.Name = Placeholder.DecodeText("kPK^S")
        Me.ScoreColumn.ReadOnly = True
        Me.ScoreColumn.Width = 66
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.Location = New System.Drawing.Point(597, 82)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ParameterDialog
        '
        Me.AcceptButton = Me.CloseButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(684, 117)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ResultGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ParameterDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nutrient Profile"
        CType(Me.ResultGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents EnergyPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SatFatPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SugarsPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SodiumPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FibrePointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProteinPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FruitVegNutsPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents APointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPointsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScoreColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
End Namespace

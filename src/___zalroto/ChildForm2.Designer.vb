Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ChildForm2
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
        Me.dxD = New System.Windows.Forms.DataGridView()
        Me.IntakeNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IntakeUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReferenceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercentageColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dxD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dxD
        '
        Me.dxD.AllowUserToAddRows = False
        Me.dxD.AllowUserToDeleteRows = False
        Me.dxD.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dxD.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IntakeNameColumn, Me.IntakeUnitColumn, Me.QuantityColumn, Me.ReferenceColumn, Me.PercentageColumn})
        Me.dxD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dxD.Location = New System.Drawing.Point(0, 0)
        Me.dxD.Name = "dxD"
        Me.dxD.ReadOnly = True
        Me.dxD.RowHeadersVisible = False
        Me.dxD.Size = New System.Drawing.Size(494, 561)
        Me.dxD.TabIndex = 0
        '
        'IntakeNameColumn
        '
        Me.IntakeNameColumn.HeaderText = "Nutrient"
        Me.IntakeNameColumn.Name = "IntakeNameColumn"
        Me.IntakeNameColumn.ReadOnly = True
        Me.IntakeNameColumn.Width = 160
        '
        'IntakeUnitColumn
        '
        Me.IntakeUnitColumn.HeaderText = "Unit"
        Me.IntakeUnitColumn.Name = "IntakeUnitColumn"
        Me.IntakeUnitColumn.ReadOnly = True
        Me.IntakeUnitColumn.Width = 50
        '
        'QuantityColumn
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.QuantityColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.QuantityColumn.HeaderText = "Amount"
        Me.QuantityColumn.Name = Placeholder.DecodeText("nKF")
        Me.QuantityColumn.ReadOnly = True
        Me.QuantityColumn.Width = 80
        '
        'ReferenceColumn
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ReferenceColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.ReferenceColumn.HeaderText = "Reference intake"
        Me.ReferenceColumn.Name = Placeholder.DecodeText("mZYi^SJZ")
        Me.ReferenceColumn.ReadOnly = True
        Me.ReferenceColumn.Width = 90
        '
        'PercentageColumn
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PercentageColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PercentageColumn.HeaderText = "% of reference intake"
        Me.PercentageColumn.Name = Placeholder.DecodeText("oZM\ZQK^XZ")
        Me.PercentageColumn.ReadOnly = True
        Me.PercentageColumn.Width = 90
        '
        'ChildForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 561)
        Me.Controls.Add(Me.dxD)
        Me.Name = "ChildForm2"
        Me.Text = "ChildForm2"
        CType(Me.dxD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dxD As System.Windows.Forms.DataGridView
    Friend WithEvents IntakeNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IntakeUnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentageColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace

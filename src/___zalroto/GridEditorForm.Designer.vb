Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridEditorForm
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
        Me.dka = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dka
        '
        Me.dka.AllowUserToAddRows = False
        Me.dka.AllowUserToDeleteRows = False
        Me.dka.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dka.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn6})
        Me.dka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dka.Location = New System.Drawing.Point(0, 0)
        Me.dka.Name = "dka"
        Me.dka.Size = New System.Drawing.Size(984, 561)
        Me.dka.TabIndex = 0
        AddHandler Me.dka.CellEndEdit, AddressOf Me.hmd
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = Placeholder.DecodeText("v{")
        Me.DataGridViewTextBoxColumn1.Name = Placeholder.DecodeText("v{")
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = Placeholder.DecodeText("yPP[q^RZ")
        Me.DataGridViewTextBoxColumn2.Name = Placeholder.DecodeText("yPP[q^RZ")
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")
        Me.DataGridViewTextBoxColumn3.Name = Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = Placeholder.DecodeText("jLZMmZYZMZQ\Z")
        Me.DataGridViewTextBoxColumn4.Name = Placeholder.DecodeText("jLZMmZYZMZQ\Z")
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = Placeholder.DecodeText("|PLKoZMtVSP")
        Me.DataGridViewTextBoxColumn5.Name = Placeholder.DecodeText("|PLKoZMtVSP")
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ")
        Me.DataGridViewCheckBoxColumn1.Name = Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ")
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ")
        Me.DataGridViewCheckBoxColumn2.Name = Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ")
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.HeaderText = Placeholder.DecodeText("|PQK^VQLqJKL")
        Me.DataGridViewCheckBoxColumn3.Name = Placeholder.DecodeText("|PQK^VQLqJKL")
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = Placeholder.DecodeText("yiqoZM\ZQK^XZ")
        Me.DataGridViewTextBoxColumn6.Name = Placeholder.DecodeText("yiqoZM\ZQK^XZ")
        '
        'GridEditorForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.dka)
        Me.Name = "GridEditorForm"
        Me.Text = "Food List"
        CType(Me.dka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dka As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace

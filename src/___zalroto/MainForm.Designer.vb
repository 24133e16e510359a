Namespace ___zalroto
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class MainForm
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
        Me.Ig = New System.Windows.Forms.ToolStrip()
        Me.AddToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ReplaceToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RemoveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RecipeToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CompositionToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DeclarationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LimitsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ReportToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ReportToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ReportToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ReportToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ReportToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.CloseToolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.dgvItems = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetailsPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.RevisionLabel = New System.Windows.Forms.Label()
        Me.txtRevision = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.CategoryLabel = New System.Windows.Forms.Label()
        Me.txtCategory = New System.Windows.Forms.TextBox()
        Me.chkActive = New System.Windows.Forms.CheckBox()
        Me.chkLocked = New System.Windows.Forms.CheckBox()
        Me.det = New System.Windows.Forms.CheckBox()
        Me.rdoMetric = New System.Windows.Forms.RadioButton()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.cboUnit = New System.Windows.Forms.ComboBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.TaxAmountLabel = New System.Windows.Forms.Label()
        Me.txtTaxAmount = New System.Windows.Forms.TextBox()
        Me.AdjustedTotalLabel = New System.Windows.Forms.Label()
        Me.txtAdjustedTotal = New System.Windows.Forms.TextBox()
        Me.YieldLabel = New System.Windows.Forms.Label()
        Me.txtYield = New System.Windows.Forms.TextBox()
        Me.ServingSizeLabel = New System.Windows.Forms.Label()
        Me.txtServingSize = New System.Windows.Forms.TextBox()
        Me.ServingsLabel = New System.Windows.Forms.Label()
        Me.txtServings = New System.Windows.Forms.TextBox()
        Me.PortionsLabel = New System.Windows.Forms.Label()
        Me.txtPortions = New System.Windows.Forms.TextBox()
        Me.SummaryLabel = New System.Windows.Forms.Label()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.deh = New System.Windows.Forms.Label()
        Me.deg = New System.Windows.Forms.Label()
        Me.dgr = New System.Windows.Forms.Label()
        Me.Ig.SuspendLayout()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemsContextMenuStrip.SuspendLayout()
        Me.DetailsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ig
        '
        Me.Ig.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripButton, Me.ReplaceToolStripButton, Me.RemoveToolStripButton, Me.SaveToolStripButton, Me.RecipeToolStripSeparator, Me.CompositionToolStripButton, Me.DeclarationToolStripButton, Me.LimitsToolStripButton, Me.ReportToolStripButton1, Me.ReportToolStripButton2, Me.ReportToolStripButton3, Me.ReportToolStripButton4, Me.ReportToolStripButton5, Me.CloseToolStripSeparator, Me.CloseToolStripButton})
        Me.Ig.Location = New System.Drawing.Point(0, 0)
        Me.Ig.Name = "Ig"
        Me.Ig.Size = New System.Drawing.Size(784, 25)
        Me.Ig.TabIndex = 0
        Me.Ig.Visible = False
        '
        'AddToolStripButton
        '
        Me.AddToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddToolStripButton.MergeAction = System.Windows.Forms.MergeAction.Append
        Me.AddToolStripButton.Name = "AddToolStripButton"
        Me.AddToolStripButton.Text = "Add"
        '
        'ReplaceToolStripButton
        '
        Me.ReplaceToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReplaceToolStripButton.Name = "ReplaceToolStripButton"
        Me.ReplaceToolStripButton.Text = "Replace"
        '
        'RemoveToolStripButton
        '
        Me.RemoveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.RemoveToolStripButton.Name = "RemoveToolStripButton"
        Me.RemoveToolStripButton.Text = "Remove"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save"
        '
        'RecipeToolStripSeparator
        '
        Me.RecipeToolStripSeparator.Name = "RecipeToolStripSeparator"
        '
        'CompositionToolStripButton
        '
        Me.CompositionToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CompositionToolStripButton.Name = "CompositionToolStripButton"
        Me.CompositionToolStripButton.Text = "Composition"
        '
        'DeclarationToolStripButton
        '
        Me.DeclarationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeclarationToolStripButton.Name = "DeclarationToolStripButton"
        Me.DeclarationToolStripButton.Text = "Ingredient Declaration"
        '
        'LimitsToolStripButton
        '
        Me.LimitsToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LimitsToolStripButton.Name = "LimitsToolStripButton"
        Me.LimitsToolStripButton.Text = "Limits Report"
        '
        'ReportToolStripButton1
        '
        Me.ReportToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportToolStripButton1.Name = "ReportToolStripButton1"
        Me.ReportToolStripButton1.Tag = Placeholder.DecodeText("|JLKPRmZOPMK") & "01"
        Me.ReportToolStripButton1.Visible = False
        '
        'ReportToolStripButton2
        '
        Me.ReportToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportToolStripButton2.Name = "ReportToolStripButton2"
        Me.ReportToolStripButton2.Tag = Placeholder.DecodeText("|JLKPRmZOPMK") & "02"
        Me.ReportToolStripButton2.Visible = False
        '
        'ReportToolStripButton3
        '
        Me.ReportToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportToolStripButton3.Name = "ReportToolStripButton3"
        Me.ReportToolStripButton3.Tag = Placeholder.DecodeText("|JLKPRmZOPMK") & "03"
        Me.ReportToolStripButton3.Visible = False
        '
        'ReportToolStripButton4
        '
        Me.ReportToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportToolStripButton4.Name = "ReportToolStripButton4"
        Me.ReportToolStripButton4.Tag = Placeholder.DecodeText("|JLKPRmZOPMK") & "04"
        Me.ReportToolStripButton4.Visible = False
        '
        'ReportToolStripButton5
        '
        Me.ReportToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ReportToolStripButton5.Name = "ReportToolStripButton5"
        Me.ReportToolStripButton5.Tag = Placeholder.DecodeText("|JLKPRmZOPMK") & "05"
        Me.ReportToolStripButton5.Visible = False
        '
        'CloseToolStripSeparator
        '
        Me.CloseToolStripSeparator.Name = "CloseToolStripSeparator"
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Text = "Close Recipe"
        '
        'dgvItems
        '
        Me.dgvItems.AllowUserToAddRows = False
        Me.dgvItems.AllowUserToDeleteRows = False
        Me.dgvItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.dgvItems.ContextMenuStrip = Me.ItemsContextMenuStrip
        Me.dgvItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvItems.Location = New System.Drawing.Point(0, 196)
        Me.dgvItems.MultiSelect = False
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.RowHeadersWidth = 24
        Me.dgvItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvItems.Size = New System.Drawing.Size(784, 365)
        Me.dgvItems.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = Placeholder.DecodeText("v[")
        Me.DataGridViewTextBoxColumn1.Name = Placeholder.DecodeText("v[")
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Name = Placeholder.DecodeText("v\PQL")
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = Placeholder.DecodeText("yPP[q^RZ")
        Me.DataGridViewTextBoxColumn2.Name = Placeholder.DecodeText("yPP[q^RZ")
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = Placeholder.DecodeText("nJ^QKVKF")
        Me.DataGridViewTextBoxColumn3.Name = Placeholder.DecodeText("nJ^QKVKF")
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = Placeholder.DecodeText("oZM\ZQK")
        Me.DataGridViewTextBoxColumn4.Name = Placeholder.DecodeText("oZM\ZQK")
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = Placeholder.DecodeText("njv{")
        Me.DataGridViewCheckBoxColumn1.Name = Placeholder.DecodeText("njv{")
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = Placeholder.DecodeText("|PLKoZMtVSP")
        Me.DataGridViewTextBoxColumn5.Name = Placeholder.DecodeText("|PLKoZMtVSP")
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = Placeholder.DecodeText("i^SJZ")
        Me.DataGridViewTextBoxColumn6.Name = Placeholder.DecodeText("i^SJZ")
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = Placeholder.DecodeText("pMVXVQ^Sh^KZM")
        Me.DataGridViewTextBoxColumn7.Name = Placeholder.DecodeText("pMVXVQ^Sh^KZM")
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'ItemsContextMenuStrip
        '
        Me.ItemsContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.LimitsToolStripMenuItem})
        Me.ItemsContextMenuStrip.Name = "ItemsContextMenuStrip"
        Me.ItemsContextMenuStrip.Size = New System.Drawing.Size(150, 48)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'LimitsToolStripMenuItem
        '
        Me.LimitsToolStripMenuItem.Name = "LimitsToolStripMenuItem"
        Me.LimitsToolStripMenuItem.Text = "Limits Report"
        '
        'DetailsPanel
        '
        Me.DetailsPanel.Controls.Add(Me.TitleLabel)
        Me.DetailsPanel.Controls.Add(Me.txtTitle)
        Me.DetailsPanel.Controls.Add(Me.RevisionLabel)
        Me.DetailsPanel.Controls.Add(Me.txtRevision)
        Me.DetailsPanel.Controls.Add(Me.DateLabel)
        Me.DetailsPanel.Controls.Add(Me.dtpDate)
        Me.DetailsPanel.Controls.Add(Me.ReferenceLabel)
        Me.DetailsPanel.Controls.Add(Me.txtReference)
        Me.DetailsPanel.Controls.Add(Me.CategoryLabel)
        Me.DetailsPanel.Controls.Add(Me.txtCategory)
        Me.DetailsPanel.Controls.Add(Me.chkActive)
        Me.DetailsPanel.Controls.Add(Me.chkLocked)
        Me.DetailsPanel.Controls.Add(Me.det)
        Me.DetailsPanel.Controls.Add(Me.rdoMetric)
        Me.DetailsPanel.Controls.Add(Me.UnitLabel)
        Me.DetailsPanel.Controls.Add(Me.cboUnit)
        Me.DetailsPanel.Controls.Add(Me.DescriptionLabel)
        Me.DetailsPanel.Controls.Add(Me.txtDescription)
        Me.DetailsPanel.Controls.Add(Me.TotalLabel)
        Me.DetailsPanel.Controls.Add(Me.txtTotal)
        Me.DetailsPanel.Controls.Add(Me.TaxAmountLabel)
        Me.DetailsPanel.Controls.Add(Me.txtTaxAmount)
        Me.DetailsPanel.Controls.Add(Me.AdjustedTotalLabel)
        Me.DetailsPanel.Controls.Add(Me.txtAdjustedTotal)
        Me.DetailsPanel.Controls.Add(Me.YieldLabel)
        Me.DetailsPanel.Controls.Add(Me.txtYield)
        Me.DetailsPanel.Controls.Add(Me.ServingSizeLabel)
        Me.DetailsPanel.Controls.Add(Me.txtServingSize)
        Me.DetailsPanel.Controls.Add(Me.ServingsLabel)
        Me.DetailsPanel.Controls.Add(Me.txtServings)
        Me.DetailsPanel.Controls.Add(Me.PortionsLabel)
        Me.DetailsPanel.Controls.Add(Me.txtPortions)
        Me.DetailsPanel.Controls.Add(Me.SummaryLabel)
        Me.DetailsPanel.Controls.Add(Me.ValueLabel)
        Me.DetailsPanel.Controls.Add(Me.deh)
        Me.DetailsPanel.Controls.Add(Me.deg)
        Me.DetailsPanel.Controls.Add(Me.dgr)
        Me.DetailsPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DetailsPanel.Location = New System.Drawing.Point(0, 0)
        Me.DetailsPanel.Name = "DetailsPanel"
        Me.DetailsPanel.Size = New System.Drawing.Size(784, 196)
        Me.DetailsPanel.TabIndex = 1
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(8, 11)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Text = "Title"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(96, 8)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(300, 20)
        Me.txtTitle.TabIndex = 0
        '
        'RevisionLabel
        '
        Me.RevisionLabel.AutoSize = True
        Me.RevisionLabel.Location = New System.Drawing.Point(408, 11)
        Me.RevisionLabel.Name = "RevisionLabel"
        Me.RevisionLabel.Text = "Revision"
        '
        'txtRevision
        '
        Me.txtRevision.Location = New System.Drawing.Point(470, 8)
        Me.txtRevision.Name = "txtRevision"
        Me.txtRevision.Size = New System.Drawing.Size(60, 20)
        Me.txtRevision.TabIndex = 1
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(542, 11)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Text = "Date"
        '
        'dtpDate
        '
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Location = New System.Drawing.Point(580, 8)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(100, 20)
        Me.dtpDate.TabIndex = 2
        '
        'ReferenceLabel
        '
        Me.ReferenceLabel.AutoSize = True
        Me.ReferenceLabel.Location = New System.Drawing.Point(8, 37)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Text = "Reference"
        '
        'txtReference
        '
        Me.txtReference.Location = New System.Drawing.Point(96, 34)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(120, 20)
        Me.txtReference.TabIndex = 3
        '
        'CategoryLabel
        '
        Me.CategoryLabel.AutoSize = True
        Me.CategoryLabel.Location = New System.Drawing.Point(228, 37)
        Me.CategoryLabel.Name = "CategoryLabel"
        Me.CategoryLabel.Text = "Category"
        '
        'txtCategory
        '
        Me.txtCategory.Location = New System.Drawing.Point(290, 34)
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(106, 20)
        Me.txtCategory.TabIndex = 4
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.Location = New System.Drawing.Point(410, 36)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.TabIndex = 5
        Me.chkActive.Text = "Active"
        '
        'chkLocked
        '
        Me.chkLocked.AutoSize = True
        Me.chkLocked.Location = New System.Drawing.Point(470, 36)
        Me.chkLocked.Name = "chkLocked"
        Me.chkLocked.TabIndex = 6
        Me.chkLocked.Text = "Locked"
        '
        'det
        '
        Me.det.AutoSize = True
        Me.det.Location = New System.Drawing.Point(536, 36)
        Me.det.Name = "det"
        Me.det.TabIndex = 7
        '
        'rdoMetric
        '
        Me.rdoMetric.AutoSize = False
        Me.rdoMetric.Checked = True
        Me.rdoMetric.Location = New System.Drawing.Point(560, 35)
        Me.rdoMetric.Size = New System.Drawing.Size(72, 17)
        Me.rdoMetric.Name = "rdoMetric"
        Me.rdoMetric.TabIndex = 8
        Me.rdoMetric.TabStop = True
        Me.rdoMetric.Text = "Metric"
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Location = New System.Drawing.Point(640, 37)
        Me.UnitLabel.Name = "UnitLabel"
        Me.UnitLabel.Text = "Unit"
        '
        'cboUnit
        '
        Me.cboUnit.Location = New System.Drawing.Point(672, 34)
        Me.cboUnit.Name = "cboUnit"
        Me.cboUnit.Size = New System.Drawing.Size(64, 21)
        Me.cboUnit.TabIndex = 9
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(8, 63)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Text = "Description"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(96, 60)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(640, 40)
        Me.txtDescription.TabIndex = 10
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(8, 111)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(96, 108)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(80, 20)
        Me.txtTotal.TabIndex = 11
        Me.txtTotal.TabStop = False
        Me.txtTotal.Text = "0"
        '
        'TaxAmountLabel
        '
        Me.TaxAmountLabel.AutoSize = True
        Me.TaxAmountLabel.Location = New System.Drawing.Point(190, 111)
        Me.TaxAmountLabel.Name = "TaxAmountLabel"
        Me.TaxAmountLabel.Text = "Percentage"
        '
        'txtTaxAmount
        '
        Me.txtTaxAmount.Location = New System.Drawing.Point(260, 108)
        Me.txtTaxAmount.Name = "txtTaxAmount"
        Me.txtTaxAmount.Size = New System.Drawing.Size(60, 20)
        Me.txtTaxAmount.TabIndex = 12
        Me.txtTaxAmount.Text = "0"
        '
        'AdjustedTotalLabel
        '
        Me.AdjustedTotalLabel.AutoSize = True
        Me.AdjustedTotalLabel.Location = New System.Drawing.Point(334, 111)
        Me.AdjustedTotalLabel.Name = "AdjustedTotalLabel"
        Me.AdjustedTotalLabel.Text = "Adjusted total"
        '
        'txtAdjustedTotal
        '
        Me.txtAdjustedTotal.Location = New System.Drawing.Point(420, 108)
        Me.txtAdjustedTotal.Name = "txtAdjustedTotal"
        Me.txtAdjustedTotal.Size = New System.Drawing.Size(80, 20)
        Me.txtAdjustedTotal.TabIndex = 13
        Me.txtAdjustedTotal.Text = "0"
        '
        'YieldLabel
        '
        Me.YieldLabel.AutoSize = True
        Me.YieldLabel.Location = New System.Drawing.Point(514, 111)
        Me.YieldLabel.Name = "YieldLabel"
        Me.YieldLabel.Text = "Yield"
        '
        'txtYield
        '
        Me.txtYield.Location = New System.Drawing.Point(556, 108)
        Me.txtYield.Name = "txtYield"
        Me.txtYield.Size = New System.Drawing.Size(60, 20)
        Me.txtYield.TabIndex = 14
        '
        'ServingSizeLabel
        '
        Me.ServingSizeLabel.AutoSize = True
        Me.ServingSizeLabel.Location = New System.Drawing.Point(8, 137)
        Me.ServingSizeLabel.Name = "ServingSizeLabel"
        Me.ServingSizeLabel.Text = "Serving size"
        '
        'txtServingSize
        '
        Me.txtServingSize.Location = New System.Drawing.Point(96, 134)
        Me.txtServingSize.Name = "txtServingSize"
        Me.txtServingSize.Size = New System.Drawing.Size(80, 20)
        Me.txtServingSize.TabIndex = 15
        '
        'ServingsLabel
        '
        Me.ServingsLabel.AutoSize = True
        Me.ServingsLabel.Location = New System.Drawing.Point(190, 137)
        Me.ServingsLabel.Name = "ServingsLabel"
        Me.ServingsLabel.Text = "Servings"
        '
        'txtServings
        '
        Me.txtServings.Location = New System.Drawing.Point(260, 134)
        Me.txtServings.Name = "txtServings"
        Me.txtServings.Size = New System.Drawing.Size(60, 20)
        Me.txtServings.TabIndex = 16
        '
        'PortionsLabel
        '
        Me.PortionsLabel.AutoSize = True
        Me.PortionsLabel.Location = New System.Drawing.Point(334, 137)
        Me.PortionsLabel.Name = "PortionsLabel"
        Me.PortionsLabel.Text = "Portions"
        '
        'txtPortions
        '
        Me.txtPortions.Location = New System.Drawing.Point(420, 134)
        Me.txtPortions.Name = "txtPortions"
        Me.txtPortions.Size = New System.Drawing.Size(196, 20)
        Me.txtPortions.TabIndex = 17
        '
        'SummaryLabel
        '
        Me.SummaryLabel.AutoSize = True
        Me.SummaryLabel.Location = New System.Drawing.Point(8, 166)
        Me.SummaryLabel.Name = "SummaryLabel"
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Location = New System.Drawing.Point(190, 166)
        Me.ValueLabel.Name = "ValueLabel"
        '
        'deh
        '
        Me.deh.AutoSize = True
        Me.deh.Image = Global.My.Resources.Resources.user_information
        Me.deh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deh.Location = New System.Drawing.Point(300, 166)
        Me.deh.MinimumSize = New System.Drawing.Size(20, 16)
        Me.deh.Name = "deh"
        Me.deh.Visible = False
        '
        'deg
        '
        Me.deg.AutoSize = True
        Me.deg.Image = Global.My.Resources.Resources.cookies_preferences
        Me.deg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deg.Location = New System.Drawing.Point(324, 166)
        Me.deg.MinimumSize = New System.Drawing.Size(20, 16)
        Me.deg.Name = "deg"
        Me.deg.Visible = False
        '
        'dgr
        '
        Me.dgr.AutoSize = True
        Me.dgr.Location = New System.Drawing.Point(348, 166)
        Me.dgr.Name = "dgr"
        Me.dgr.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.dgvItems)
        Me.Controls.Add(Me.DetailsPanel)
        Me.Controls.Add(Me.Ig)
        Me.Name = "MainForm"
        Me.Text = "Recipe"
        Me.Ig.ResumeLayout(False)
        Me.Ig.PerformLayout()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemsContextMenuStrip.ResumeLayout(False)
        Me.DetailsPanel.ResumeLayout(False)
        Me.DetailsPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

        AddHandler Me.Activated, AddressOf Me.OnToolStripLoad
        AddHandler Me.Deactivate, AddressOf Me.OnToolStripItemLoad
        AddHandler Me.FormClosing, AddressOf Me.OnFormClosing
        AddHandler Me.FormClosed, AddressOf Me.OnWindowClosed
        AddHandler Me.AddToolStripButton.Click, AddressOf Me.OnFilterToggled
        AddHandler Me.ReplaceToolStripButton.Click, AddressOf Me.OnReplaceClick
        AddHandler Me.RemoveToolStripButton.Click, AddressOf Me.HandleLoad
        AddHandler Me.SaveToolStripButton.Click, AddressOf Me.OnValidateClicked
        AddHandler Me.CompositionToolStripButton.Click, AddressOf Me.OnValidateClicked2
        AddHandler Me.DeclarationToolStripButton.Click, AddressOf Me.OnDeclarationClick
        AddHandler Me.LimitsToolStripButton.Click, AddressOf Me.OnPageButtonClick
        AddHandler Me.ReportToolStripButton1.Click, AddressOf Me.OnReportClick
        AddHandler Me.ReportToolStripButton2.Click, AddressOf Me.OnReportClick
        AddHandler Me.ReportToolStripButton3.Click, AddressOf Me.OnReportClick
        AddHandler Me.ReportToolStripButton4.Click, AddressOf Me.OnReportClick
        AddHandler Me.ReportToolStripButton5.Click, AddressOf Me.OnReportClick
        AddHandler Me.CloseToolStripButton.Click, AddressOf Me.OnExitRequested
        AddHandler Me.SaveToolStripMenuItem.Click, AddressOf Me.OnResetClicked
        AddHandler Me.LimitsToolStripMenuItem.Click, AddressOf Me.OnHelpClicked
        AddHandler Me.dgvItems.CellValueChanged, AddressOf Me.OnItemValueChanged
        AddHandler Me.dgvItems.CellBeginEdit, AddressOf Me.OnItemBeginEdit
        AddHandler Me.dgvItems.CellDoubleClick, AddressOf Me.OnCellActivated
        AddHandler Me.txtTitle.Enter, AddressOf Me.OnFirstToolItemClick
        AddHandler Me.txtTitle.KeyDown, AddressOf Me.OnFirstFieldKeyDown
        AddHandler Me.txtTitle.TextChanged, AddressOf Me.OnFirstFieldChanged
        AddHandler Me.txtRevision.Enter, AddressOf Me.OnSecondToolItemClick
        AddHandler Me.txtRevision.KeyDown, AddressOf Me.OnSecondFieldKeyDown
        AddHandler Me.txtRevision.TextChanged, AddressOf Me.OnSecondFieldChanged
        AddHandler Me.dtpDate.Enter, AddressOf Me.OnStatusLabelLoad
        AddHandler Me.txtReference.TextChanged, AddressOf Me.OnThirdFieldChanged
        AddHandler Me.txtDescription.TextChanged, AddressOf Me.OnFourthFieldChanged
        AddHandler Me.txtTaxAmount.Enter, AddressOf Me.ConfigureStatusItem
        AddHandler Me.txtTaxAmount.Enter, AddressOf Me.OnFieldEnter
        AddHandler Me.txtTaxAmount.Validating, AddressOf Me.OnFieldValidating
        AddHandler Me.txtAdjustedTotal.Enter, AddressOf Me.InitStatusBar
        AddHandler Me.txtAdjustedTotal.Enter, AddressOf Me.OnFieldEnter
        AddHandler Me.txtAdjustedTotal.Validating, AddressOf Me.OnFieldValidating
    End Sub

    Friend WithEvents Ig As System.Windows.Forms.ToolStrip
    Friend WithEvents AddToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReplaceToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RemoveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RecipeToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CompositionToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeclarationToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LimitsToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReportToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloseToolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvItems As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemsContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents RevisionLabel As System.Windows.Forms.Label
    Friend WithEvents txtRevision As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents txtCategory As System.Windows.Forms.TextBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents chkLocked As System.Windows.Forms.CheckBox
    Friend WithEvents det As System.Windows.Forms.CheckBox
    Friend WithEvents rdoMetric As System.Windows.Forms.RadioButton
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents TaxAmountLabel As System.Windows.Forms.Label
    Friend WithEvents txtTaxAmount As System.Windows.Forms.TextBox
    Friend WithEvents AdjustedTotalLabel As System.Windows.Forms.Label
    Friend WithEvents txtAdjustedTotal As System.Windows.Forms.TextBox
    Friend WithEvents YieldLabel As System.Windows.Forms.Label
    Friend WithEvents txtYield As System.Windows.Forms.TextBox
    Friend WithEvents ServingSizeLabel As System.Windows.Forms.Label
    Friend WithEvents txtServingSize As System.Windows.Forms.TextBox
    Friend WithEvents ServingsLabel As System.Windows.Forms.Label
    Friend WithEvents txtServings As System.Windows.Forms.TextBox
    Friend WithEvents PortionsLabel As System.Windows.Forms.Label
    Friend WithEvents txtPortions As System.Windows.Forms.TextBox
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents deh As System.Windows.Forms.Label
    Friend WithEvents deg As System.Windows.Forms.Label
    Friend WithEvents dgr As System.Windows.Forms.Label
End Class
End Namespace

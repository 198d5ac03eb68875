<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BASIC_AC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AC_IndexLabel As System.Windows.Forms.Label
        Dim AC_ReferenceLabel As System.Windows.Forms.Label
        Dim AC_FeastLabel As System.Windows.Forms.Label
        Dim AC_ClassLabel As System.Windows.Forms.Label
        Dim AC_Short_NameLabel As System.Windows.Forms.Label
        Dim AC_DescriptionLabel As System.Windows.Forms.Label
        Dim AC_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim AC_Gospel_TextLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BASIC_AC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AfterCrossBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AfterCrossBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.AfterCrossDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AC_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.AC_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.AC_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.AC_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Short_NameTextBox = New System.Windows.Forms.TextBox()
        Me.AC_DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Gospel_TextTextBox = New System.Windows.Forms.TextBox()
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.AfterCrossBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AfterCrossTableAdapter1 = New PrineTec.typiconc_QualeNorDataSetTableAdapters.AfterCrossTableAdapter()
        AC_IndexLabel = New System.Windows.Forms.Label()
        AC_ReferenceLabel = New System.Windows.Forms.Label()
        AC_FeastLabel = New System.Windows.Forms.Label()
        AC_ClassLabel = New System.Windows.Forms.Label()
        AC_Short_NameLabel = New System.Windows.Forms.Label()
        AC_DescriptionLabel = New System.Windows.Forms.Label()
        AC_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        AC_Gospel_TextLabel = New System.Windows.Forms.Label()
        CType(Me.AfterCrossBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AfterCrossBindingNavigator.SuspendLayout()
        CType(Me.AfterCrossDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfterCrossBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AC_IndexLabel
        '
        AC_IndexLabel.AutoSize = True
        AC_IndexLabel.Location = New System.Drawing.Point(330, 423)
        AC_IndexLabel.Name = "AC_IndexLabel"
        AC_IndexLabel.Size = New System.Drawing.Size(64, 16)
        AC_IndexLabel.TabIndex = 2
        AC_IndexLabel.Text = "AC-Index:"
        '
        'AC_ReferenceLabel
        '
        AC_ReferenceLabel.AutoSize = True
        AC_ReferenceLabel.Location = New System.Drawing.Point(297, 451)
        AC_ReferenceLabel.Name = "AC_ReferenceLabel"
        AC_ReferenceLabel.Size = New System.Drawing.Size(95, 16)
        AC_ReferenceLabel.TabIndex = 4
        AC_ReferenceLabel.Text = "AC-Reference:"
        '
        'AC_FeastLabel
        '
        AC_FeastLabel.AutoSize = True
        AC_FeastLabel.Location = New System.Drawing.Point(328, 479)
        AC_FeastLabel.Name = "AC_FeastLabel"
        AC_FeastLabel.Size = New System.Drawing.Size(66, 16)
        AC_FeastLabel.TabIndex = 6
        AC_FeastLabel.Text = "AC-Feast:"
        '
        'AC_ClassLabel
        '
        AC_ClassLabel.AutoSize = True
        AC_ClassLabel.Location = New System.Drawing.Point(329, 507)
        AC_ClassLabel.Name = "AC_ClassLabel"
        AC_ClassLabel.Size = New System.Drawing.Size(66, 16)
        AC_ClassLabel.TabIndex = 8
        AC_ClassLabel.Text = "AC-Class:"
        '
        'AC_Short_NameLabel
        '
        AC_Short_NameLabel.AutoSize = True
        AC_Short_NameLabel.Location = New System.Drawing.Point(288, 535)
        AC_Short_NameLabel.Name = "AC_Short_NameLabel"
        AC_Short_NameLabel.Size = New System.Drawing.Size(103, 16)
        AC_Short_NameLabel.TabIndex = 10
        AC_Short_NameLabel.Text = "AC-Short Name:"
        '
        'AC_DescriptionLabel
        '
        AC_DescriptionLabel.AutoSize = True
        AC_DescriptionLabel.Location = New System.Drawing.Point(292, 563)
        AC_DescriptionLabel.Name = "AC_DescriptionLabel"
        AC_DescriptionLabel.Size = New System.Drawing.Size(100, 16)
        AC_DescriptionLabel.TabIndex = 12
        AC_DescriptionLabel.Text = "AC-Description:"
        '
        'AC_Liturgy_GospelLabel
        '
        AC_Liturgy_GospelLabel.AutoSize = True
        AC_Liturgy_GospelLabel.Location = New System.Drawing.Point(271, 591)
        AC_Liturgy_GospelLabel.Name = "AC_Liturgy_GospelLabel"
        AC_Liturgy_GospelLabel.Size = New System.Drawing.Size(118, 16)
        AC_Liturgy_GospelLabel.TabIndex = 14
        AC_Liturgy_GospelLabel.Text = "AC-Liturgy Gospel:"
        '
        'AC_Gospel_TextLabel
        '
        AC_Gospel_TextLabel.AutoSize = True
        AC_Gospel_TextLabel.Location = New System.Drawing.Point(287, 619)
        AC_Gospel_TextLabel.Name = "AC_Gospel_TextLabel"
        AC_Gospel_TextLabel.Size = New System.Drawing.Size(105, 16)
        AC_Gospel_TextLabel.TabIndex = 16
        AC_Gospel_TextLabel.Text = "AC-Gospel Text:"
        '
        'AfterCrossBindingNavigator
        '
        Me.AfterCrossBindingNavigator.AddNewItem = Nothing
        Me.AfterCrossBindingNavigator.BindingSource = Me.AfterCrossBindingSource1
        Me.AfterCrossBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AfterCrossBindingNavigator.DeleteItem = Nothing
        Me.AfterCrossBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.AfterCrossBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.AfterCrossBindingNavigatorSaveItem})
        Me.AfterCrossBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AfterCrossBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AfterCrossBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AfterCrossBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AfterCrossBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AfterCrossBindingNavigator.Name = "AfterCrossBindingNavigator"
        Me.AfterCrossBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AfterCrossBindingNavigator.Size = New System.Drawing.Size(1320, 27)
        Me.AfterCrossBindingNavigator.TabIndex = 0
        Me.AfterCrossBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'AfterCrossBindingNavigatorSaveItem
        '
        Me.AfterCrossBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AfterCrossBindingNavigatorSaveItem.Image = CType(resources.GetObject("AfterCrossBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AfterCrossBindingNavigatorSaveItem.Name = "AfterCrossBindingNavigatorSaveItem"
        Me.AfterCrossBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.AfterCrossBindingNavigatorSaveItem.Text = "Save Data"
        '
        'AfterCrossDataGridView
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.AfterCrossDataGridView.AllowUserToAddRows = False
        Me.AfterCrossDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.AfterCrossDataGridView.AutoGenerateColumns = False
        Me.AfterCrossDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.AfterCrossDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AfterCrossDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.AfterCrossDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AfterCrossDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.AfterCrossDataGridView.DataSource = Me.AfterCrossBindingSource1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AfterCrossDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.AfterCrossDataGridView.Location = New System.Drawing.Point(301, 32)
        Me.AfterCrossDataGridView.Name = "AfterCrossDataGridView"
        Me.AfterCrossDataGridView.RowHeadersVisible = False
        Me.AfterCrossDataGridView.RowHeadersWidth = 51
        Me.AfterCrossDataGridView.RowTemplate.Height = 24
        Me.AfterCrossDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AfterCrossDataGridView.Size = New System.Drawing.Size(719, 363)
        Me.AfterCrossDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "AC-Index"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AC-Index"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "AC-Feast"
        Me.DataGridViewTextBoxColumn3.HeaderText = "AC-Feast"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 450
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "AC-Class"
        Me.DataGridViewTextBoxColumn4.HeaderText = "AC-Class"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'AC_IndexTextBox
        '
        Me.AC_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_IndexTextBox.Location = New System.Drawing.Point(406, 420)
        Me.AC_IndexTextBox.Name = "AC_IndexTextBox"
        Me.AC_IndexTextBox.Size = New System.Drawing.Size(41, 22)
        Me.AC_IndexTextBox.TabIndex = 3
        Me.AC_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AC_ReferenceTextBox
        '
        Me.AC_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_ReferenceTextBox.Location = New System.Drawing.Point(406, 448)
        Me.AC_ReferenceTextBox.Name = "AC_ReferenceTextBox"
        Me.AC_ReferenceTextBox.Size = New System.Drawing.Size(41, 22)
        Me.AC_ReferenceTextBox.TabIndex = 5
        Me.AC_ReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AC_FeastTextBox
        '
        Me.AC_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_FeastTextBox.Location = New System.Drawing.Point(406, 476)
        Me.AC_FeastTextBox.Name = "AC_FeastTextBox"
        Me.AC_FeastTextBox.Size = New System.Drawing.Size(641, 22)
        Me.AC_FeastTextBox.TabIndex = 7
        '
        'AC_ClassTextBox
        '
        Me.AC_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_ClassTextBox.Location = New System.Drawing.Point(406, 504)
        Me.AC_ClassTextBox.Name = "AC_ClassTextBox"
        Me.AC_ClassTextBox.Size = New System.Drawing.Size(41, 22)
        Me.AC_ClassTextBox.TabIndex = 9
        Me.AC_ClassTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AC_Short_NameTextBox
        '
        Me.AC_Short_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Short Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_Short_NameTextBox.Location = New System.Drawing.Point(406, 532)
        Me.AC_Short_NameTextBox.Name = "AC_Short_NameTextBox"
        Me.AC_Short_NameTextBox.Size = New System.Drawing.Size(641, 22)
        Me.AC_Short_NameTextBox.TabIndex = 11
        '
        'AC_DescriptionTextBox
        '
        Me.AC_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Description", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_DescriptionTextBox.Location = New System.Drawing.Point(406, 560)
        Me.AC_DescriptionTextBox.Name = "AC_DescriptionTextBox"
        Me.AC_DescriptionTextBox.Size = New System.Drawing.Size(641, 22)
        Me.AC_DescriptionTextBox.TabIndex = 13
        '
        'AC_Liturgy_GospelTextBox
        '
        Me.AC_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_Liturgy_GospelTextBox.Location = New System.Drawing.Point(406, 588)
        Me.AC_Liturgy_GospelTextBox.Name = "AC_Liturgy_GospelTextBox"
        Me.AC_Liturgy_GospelTextBox.Size = New System.Drawing.Size(298, 22)
        Me.AC_Liturgy_GospelTextBox.TabIndex = 15
        '
        'AC_Gospel_TextTextBox
        '
        Me.AC_Gospel_TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource1, "AC-Gospel_Text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_Gospel_TextTextBox.Location = New System.Drawing.Point(406, 616)
        Me.AC_Gospel_TextTextBox.Name = "AC_Gospel_TextTextBox"
        Me.AC_Gospel_TextTextBox.Size = New System.Drawing.Size(641, 22)
        Me.AC_Gospel_TextTextBox.TabIndex = 17
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AfterCrossBindingSource1
        '
        Me.AfterCrossBindingSource1.DataMember = "AfterCross"
        Me.AfterCrossBindingSource1.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'AfterCrossTableAdapter1
        '
        Me.AfterCrossTableAdapter1.ClearBeforeFill = True
        '
        'BASIC_AC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1320, 660)
        Me.Controls.Add(AC_Gospel_TextLabel)
        Me.Controls.Add(Me.AC_Gospel_TextTextBox)
        Me.Controls.Add(AC_IndexLabel)
        Me.Controls.Add(Me.AC_IndexTextBox)
        Me.Controls.Add(AC_ReferenceLabel)
        Me.Controls.Add(Me.AC_ReferenceTextBox)
        Me.Controls.Add(AC_FeastLabel)
        Me.Controls.Add(Me.AC_FeastTextBox)
        Me.Controls.Add(AC_ClassLabel)
        Me.Controls.Add(Me.AC_ClassTextBox)
        Me.Controls.Add(AC_Short_NameLabel)
        Me.Controls.Add(Me.AC_Short_NameTextBox)
        Me.Controls.Add(AC_DescriptionLabel)
        Me.Controls.Add(Me.AC_DescriptionTextBox)
        Me.Controls.Add(AC_Liturgy_GospelLabel)
        Me.Controls.Add(Me.AC_Liturgy_GospelTextBox)
        Me.Controls.Add(Me.AfterCrossDataGridView)
        Me.Controls.Add(Me.AfterCrossBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BASIC_AC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A F T E R     C R O S S     D A T A"
        CType(Me.AfterCrossBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AfterCrossBindingNavigator.ResumeLayout(False)
        Me.AfterCrossBindingNavigator.PerformLayout()
        CType(Me.AfterCrossDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfterCrossBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AfterCrossBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents AfterCrossBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents AfterCrossDataGridView As DataGridView
    Friend WithEvents AC_IndexTextBox As TextBox
    Friend WithEvents AC_ReferenceTextBox As TextBox
    Friend WithEvents AC_FeastTextBox As TextBox
    Friend WithEvents AC_ClassTextBox As TextBox
    Friend WithEvents AC_Short_NameTextBox As TextBox
    Friend WithEvents AC_DescriptionTextBox As TextBox
    Friend WithEvents AC_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents AC_Gospel_TextTextBox As TextBox
    Friend WithEvents Typiconc_QualeNorDataSet As typiconc_QualeNorDataSet
    Friend WithEvents AfterCrossBindingSource1 As BindingSource
    Friend WithEvents AfterCrossTableAdapter1 As typiconc_QualeNorDataSetTableAdapters.AfterCrossTableAdapter
End Class

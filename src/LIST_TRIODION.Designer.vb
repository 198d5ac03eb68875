<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LIST_TRIODION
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LIST_TRIODION))
        Dim RecordDateLabel As System.Windows.Forms.Label
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.SimilarCodeTankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimilarCodeTankTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter()
        Me.SimilarCodeTankDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager()
        Me.RecordDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        RecordDateLabel = New System.Windows.Forms.Label()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimilarCodeTankDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SimilarCodeTankBindingSource
        '
        Me.SimilarCodeTankBindingSource.DataMember = "SimilarCodeTank"
        Me.SimilarCodeTankBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SimilarCodeTankTableAdapter
        '
        Me.SimilarCodeTankTableAdapter.ClearBeforeFill = True
        '
        'SimilarCodeTankDataGridView
        '
        Me.SimilarCodeTankDataGridView.AllowUserToAddRows = False
        Me.SimilarCodeTankDataGridView.AllowUserToDeleteRows = False
        Me.SimilarCodeTankDataGridView.AllowUserToResizeColumns = False
        Me.SimilarCodeTankDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Info
        Me.SimilarCodeTankDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.SimilarCodeTankDataGridView.AutoGenerateColumns = False
        Me.SimilarCodeTankDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SimilarCodeTankDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SimilarCodeTankDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.SimilarCodeTankDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SimilarCodeTankDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.SimilarCodeTankDataGridView.DataSource = Me.SimilarCodeTankBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SimilarCodeTankDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.SimilarCodeTankDataGridView.GridColor = System.Drawing.Color.ForestGreen
        Me.SimilarCodeTankDataGridView.Location = New System.Drawing.Point(8, 10)
        Me.SimilarCodeTankDataGridView.Name = "SimilarCodeTankDataGridView"
        Me.SimilarCodeTankDataGridView.RowHeadersVisible = False
        Me.SimilarCodeTankDataGridView.RowHeadersWidth = 51
        Me.SimilarCodeTankDataGridView.RowTemplate.Height = 24
        Me.SimilarCodeTankDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SimilarCodeTankDataGridView.Size = New System.Drawing.Size(372, 595)
        Me.SimilarCodeTankDataGridView.TabIndex = 1
        Me.SimilarCodeTankDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RecordDate"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "DATES OF THESE OCCURENCES"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.OliveDrab
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(105, 615)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 26)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "P R I N T"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.OliveDrab
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button2.Location = New System.Drawing.Point(196, 615)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 26)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "C L O S E"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AfterCrossTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CheckerBoardTableAdapter = Nothing
        Me.TableAdapterManager.DailyTableAdapter = Nothing
        Me.TableAdapterManager.DetailedDailyTableAdapter = Nothing
        Me.TableAdapterManager.DetailedMenaionTableAdapter = Nothing
        Me.TableAdapterManager.DetailedSSatTableAdapter = Nothing
        Me.TableAdapterManager.DetailedSSunTableAdapter = Nothing
        Me.TableAdapterManager.DetailedTriodionTableAdapter = Nothing
        Me.TableAdapterManager.EothenaTableAdapter = Nothing
        Me.TableAdapterManager.MenaionTableAdapter = Nothing
        Me.TableAdapterManager.mvReadingsTableAdapter = Nothing
        Me.TableAdapterManager.OCTOECHOSTableAdapter = Nothing
        Me.TableAdapterManager.SimilarCodeTankTableAdapter = Me.SimilarCodeTankTableAdapter
        Me.TableAdapterManager.SpecialSaturdayTableAdapter = Nothing
        Me.TableAdapterManager.SpecialSunTableAdapter = Nothing
        Me.TableAdapterManager.SSnReadingsTableAdapter = Nothing
        Me.TableAdapterManager.SStReadingsTableAdapter = Nothing
        Me.TableAdapterManager.TriodionTableAdapter = Nothing
        Me.TableAdapterManager.tvReadingsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WorkMenaionTableAdapter = Nothing
        '
        'RecordDateLabel
        '
        RecordDateLabel.AutoSize = True
        RecordDateLabel.Location = New System.Drawing.Point(52, 434)
        RecordDateLabel.Name = "RecordDateLabel"
        RecordDateLabel.Size = New System.Drawing.Size(87, 16)
        RecordDateLabel.TabIndex = 3
        RecordDateLabel.Text = "Record Date:"
        '
        'RecordDateDateTimePicker
        '
        Me.RecordDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SimilarCodeTankBindingSource, "RecordDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RecordDateDateTimePicker.Location = New System.Drawing.Point(145, 430)
        Me.RecordDateDateTimePicker.Name = "RecordDateDateTimePicker"
        Me.RecordDateDateTimePicker.Size = New System.Drawing.Size(200, 22)
        Me.RecordDateDateTimePicker.TabIndex = 4
        '
        'LIST_TRIODION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 662)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SimilarCodeTankDataGridView)
        Me.Controls.Add(RecordDateLabel)
        Me.Controls.Add(Me.RecordDateDateTimePicker)
        Me.Name = "LIST_TRIODION"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TRIODION-PENTECOSTARION COORDINATION"
        Me.TopMost = True
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimilarCodeTankDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Typiconc_QualeNorDataSet As PrineTec.typiconc_QualeNorDataSet
    Friend WithEvents SimilarCodeTankBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SimilarCodeTankTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter
    Friend WithEvents SimilarCodeTankDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RecordDateDateTimePicker As System.Windows.Forms.DateTimePicker
End Class

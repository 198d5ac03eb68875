<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class USERS_LOG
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
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.LOGUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LOGUsersTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.LOGUsersTableAdapter()
        Me.LOGUsersDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGUsersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LOGUsersBindingSource
        '
        Me.LOGUsersBindingSource.DataMember = "LOGUsers"
        Me.LOGUsersBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'LOGUsersTableAdapter
        '
        Me.LOGUsersTableAdapter.ClearBeforeFill = True
        '
        'LOGUsersDataGridView
        '
        Me.LOGUsersDataGridView.AllowUserToAddRows = False
        Me.LOGUsersDataGridView.AllowUserToDeleteRows = False
        Me.LOGUsersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.LOGUsersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LOGUsersDataGridView.DataSource = Me.LOGUsersBindingSource
        Me.LOGUsersDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOGUsersDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.LOGUsersDataGridView.Name = "LOGUsersDataGridView"
        Me.LOGUsersDataGridView.ReadOnly = True
        Me.LOGUsersDataGridView.RowHeadersVisible = False
        Me.LOGUsersDataGridView.RowHeadersWidth = 51
        Me.LOGUsersDataGridView.RowTemplate.Height = 24
        Me.LOGUsersDataGridView.Size = New System.Drawing.Size(900, 500)
        Me.LOGUsersDataGridView.TabIndex = 0
        '
        'USERS_LOG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.LOGUsersDataGridView)
        Me.Name = "USERS_LOG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "USERS LOG"
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGUsersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Typiconc_QualeNorDataSet As PrineTec.typiconc_QualeNorDataSet
    Friend WithEvents LOGUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOGUsersTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.LOGUsersTableAdapter
    Friend WithEvents LOGUsersDataGridView As System.Windows.Forms.DataGridView
End Class

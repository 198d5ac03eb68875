<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VersionRegistration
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
        Me.DetailedSSatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSatTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter()
        Me.TableAdapterManager = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager()
        Me.DSt_Field1TextBox = New System.Windows.Forms.TextBox()
        Dim DSt_Field1Label As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSt_Field1Label
        '
        DSt_Field1Label.AutoSize = True
        DSt_Field1Label.Location = New System.Drawing.Point(12, 15)
        DSt_Field1Label.Name = "DSt_Field1Label"
        DSt_Field1Label.Size = New System.Drawing.Size(74, 16)
        DSt_Field1Label.TabIndex = 1
        DSt_Field1Label.Text = "d St-Field1:"
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailedSSatBindingSource
        '
        Me.DetailedSSatBindingSource.DataMember = "DetailedSSat"
        Me.DetailedSSatBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedSSatTableAdapter
        '
        Me.DetailedSSatTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AfterCrossTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CheckerBoardTableAdapter = Nothing
        Me.TableAdapterManager.DailyTableAdapter = Nothing
        Me.TableAdapterManager.DetailedDailyTableAdapter = Nothing
        Me.TableAdapterManager.DetailedMenaionTableAdapter = Nothing
        Me.TableAdapterManager.DetailedSSatTableAdapter = Me.DetailedSSatTableAdapter
        Me.TableAdapterManager.DetailedSSunTableAdapter = Nothing
        Me.TableAdapterManager.DetailedTriodionTableAdapter = Nothing
        Me.TableAdapterManager.EothenaTableAdapter = Nothing
        Me.TableAdapterManager.LOGUsersTableAdapter = Nothing
        Me.TableAdapterManager.MenaionTableAdapter = Nothing
        Me.TableAdapterManager.mvReadingsTableAdapter = Nothing
        Me.TableAdapterManager.OCTOECHOSTableAdapter = Nothing
        Me.TableAdapterManager.SimilarCodeTankTableAdapter = Nothing
        Me.TableAdapterManager.SpecialSaturdayTableAdapter = Nothing
        Me.TableAdapterManager.SpecialSunTableAdapter = Nothing
        Me.TableAdapterManager.SSnReadingsTableAdapter = Nothing
        Me.TableAdapterManager.SStReadingsTableAdapter = Nothing
        Me.TableAdapterManager.TriodionTableAdapter = Nothing
        Me.TableAdapterManager.tvReadingsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WorkMenaionTableAdapter = Nothing
        '
        'DSt_Field1TextBox
        '
        Me.DSt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Field1TextBox.Location = New System.Drawing.Point(92, 12)
        Me.DSt_Field1TextBox.Name = "DSt_Field1TextBox"
        Me.DSt_Field1TextBox.Size = New System.Drawing.Size(100, 22)
        Me.DSt_Field1TextBox.TabIndex = 2
        '
        'VersionRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 34)
        Me.Controls.Add(DSt_Field1Label)
        Me.Controls.Add(Me.DSt_Field1TextBox)
        Me.Name = "VersionRegistration"
        Me.Text = "VersionRegistration"
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Typiconc_QualeNorDataSet As PrineTec.typiconc_QualeNorDataSet
    Friend WithEvents DetailedSSatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailedSSatTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter
    Friend WithEvents TableAdapterManager As PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DSt_Field1TextBox As System.Windows.Forms.TextBox
End Class

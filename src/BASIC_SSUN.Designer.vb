<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BASIC_SSUN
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
        Dim SSUN_IndexLabel As System.Windows.Forms.Label
        Dim SSUN_ReferenceLabel As System.Windows.Forms.Label
        Dim SSUN_FeastLabel As System.Windows.Forms.Label
        Dim SSUN_ClassLabel As System.Windows.Forms.Label
        Dim SSUN_Orthros_GospelLabel As System.Windows.Forms.Label
        Dim SSUN_Liturgy_TypeLabel As System.Windows.Forms.Label
        Dim SSUN_AntiphonsLabel As System.Windows.Forms.Label
        Dim SSUN_IsozikonLabel As System.Windows.Forms.Label
        Dim SSUN_Troparion1Label As System.Windows.Forms.Label
        Dim SSUN_Troparion2Label As System.Windows.Forms.Label
        Dim SSUN_Troparion3Label As System.Windows.Forms.Label
        Dim SSUN_Kondakion1Label As System.Windows.Forms.Label
        Dim SSUN_Kondakion2Label As System.Windows.Forms.Label
        Dim SSUN_TrisagionLabel As System.Windows.Forms.Label
        Dim SSUN_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim SSUN_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim SSUN_HirmosLabel As System.Windows.Forms.Label
        Dim SSUN_KinonikonLabel As System.Windows.Forms.Label
        Dim SSUN_Post_CommunionLabel As System.Windows.Forms.Label
        Dim SSUN_ApolysisLabel As System.Windows.Forms.Label
        Dim SSUN_Special_BlessingsLabel As System.Windows.Forms.Label
        Dim SSnIndexLabel As System.Windows.Forms.Label
        Dim SSnReading1Label As System.Windows.Forms.Label
        Dim SSnReading2Label As System.Windows.Forms.Label
        Dim SSnReading3Label As System.Windows.Forms.Label
        Dim SSnReading4Label As System.Windows.Forms.Label
        Dim SSnReading5Label As System.Windows.Forms.Label
        Dim SSnReading6Label As System.Windows.Forms.Label
        Dim SSnReading7Label As System.Windows.Forms.Label
        Dim SSnReading8Label As System.Windows.Forms.Label
        Dim SSnReading9Label As System.Windows.Forms.Label
        Dim DSS_IndexLabel As System.Windows.Forms.Label
        Dim DSS_AntiphonsLabel As System.Windows.Forms.Label
        Dim DSS_IsozikonLabel As System.Windows.Forms.Label
        Dim DSS_Troparion1Label As System.Windows.Forms.Label
        Dim DSS_Troparion2Label As System.Windows.Forms.Label
        Dim DSS_Troparion3Label As System.Windows.Forms.Label
        Dim DSS_Kondakion1Label As System.Windows.Forms.Label
        Dim DSS_Kondakion2Label As System.Windows.Forms.Label
        Dim DSS_TrisagionLabel As System.Windows.Forms.Label
        Dim DSS_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim DSS_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim DSS_HirmosLabel As System.Windows.Forms.Label
        Dim DSS_KinonikonLabel As System.Windows.Forms.Label
        Dim DSS_ApolysisLabel As System.Windows.Forms.Label
        Dim DSS_Field1Label As System.Windows.Forms.Label
        Dim DSS_Field2Label As System.Windows.Forms.Label
        Dim DSS_Field3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BASIC_SSUN))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SpecialSunBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SpecialSunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SpecialSunBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SpecialSunDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSUN_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.SSnIndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSnReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSnReading1TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading2TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading3TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading4TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading5TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading6TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading7TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading8TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading9TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SSnReadingsTableAdapter()
        Me.SpecialSunTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SpecialSunTableAdapter()
        Me.DetailedSSunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSunTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedSSunTableAdapter()
        Me.TableAdapterManager = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager()
        Me.DSS_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field3TextBox = New System.Windows.Forms.TextBox()
        SSUN_IndexLabel = New System.Windows.Forms.Label()
        SSUN_ReferenceLabel = New System.Windows.Forms.Label()
        SSUN_FeastLabel = New System.Windows.Forms.Label()
        SSUN_ClassLabel = New System.Windows.Forms.Label()
        SSUN_Orthros_GospelLabel = New System.Windows.Forms.Label()
        SSUN_Liturgy_TypeLabel = New System.Windows.Forms.Label()
        SSUN_AntiphonsLabel = New System.Windows.Forms.Label()
        SSUN_IsozikonLabel = New System.Windows.Forms.Label()
        SSUN_Troparion1Label = New System.Windows.Forms.Label()
        SSUN_Troparion2Label = New System.Windows.Forms.Label()
        SSUN_Troparion3Label = New System.Windows.Forms.Label()
        SSUN_Kondakion1Label = New System.Windows.Forms.Label()
        SSUN_Kondakion2Label = New System.Windows.Forms.Label()
        SSUN_TrisagionLabel = New System.Windows.Forms.Label()
        SSUN_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        SSUN_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        SSUN_HirmosLabel = New System.Windows.Forms.Label()
        SSUN_KinonikonLabel = New System.Windows.Forms.Label()
        SSUN_Post_CommunionLabel = New System.Windows.Forms.Label()
        SSUN_ApolysisLabel = New System.Windows.Forms.Label()
        SSUN_Special_BlessingsLabel = New System.Windows.Forms.Label()
        SSnIndexLabel = New System.Windows.Forms.Label()
        SSnReading1Label = New System.Windows.Forms.Label()
        SSnReading2Label = New System.Windows.Forms.Label()
        SSnReading3Label = New System.Windows.Forms.Label()
        SSnReading4Label = New System.Windows.Forms.Label()
        SSnReading5Label = New System.Windows.Forms.Label()
        SSnReading6Label = New System.Windows.Forms.Label()
        SSnReading7Label = New System.Windows.Forms.Label()
        SSnReading8Label = New System.Windows.Forms.Label()
        SSnReading9Label = New System.Windows.Forms.Label()
        DSS_IndexLabel = New System.Windows.Forms.Label()
        DSS_AntiphonsLabel = New System.Windows.Forms.Label()
        DSS_IsozikonLabel = New System.Windows.Forms.Label()
        DSS_Troparion1Label = New System.Windows.Forms.Label()
        DSS_Troparion2Label = New System.Windows.Forms.Label()
        DSS_Troparion3Label = New System.Windows.Forms.Label()
        DSS_Kondakion1Label = New System.Windows.Forms.Label()
        DSS_Kondakion2Label = New System.Windows.Forms.Label()
        DSS_TrisagionLabel = New System.Windows.Forms.Label()
        DSS_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        DSS_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        DSS_HirmosLabel = New System.Windows.Forms.Label()
        DSS_KinonikonLabel = New System.Windows.Forms.Label()
        DSS_ApolysisLabel = New System.Windows.Forms.Label()
        DSS_Field1Label = New System.Windows.Forms.Label()
        DSS_Field2Label = New System.Windows.Forms.Label()
        DSS_Field3Label = New System.Windows.Forms.Label()
        CType(Me.SpecialSunBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpecialSunBindingNavigator.SuspendLayout()
        CType(Me.SpecialSunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialSunDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSnReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSUN_IndexLabel
        '
        SSUN_IndexLabel.AutoSize = True
        SSUN_IndexLabel.Location = New System.Drawing.Point(107, 246)
        SSUN_IndexLabel.Name = "SSUN_IndexLabel"
        SSUN_IndexLabel.Size = New System.Drawing.Size(84, 16)
        SSUN_IndexLabel.TabIndex = 2
        SSUN_IndexLabel.Text = "SSUN-Index:"
        '
        'SSUN_ReferenceLabel
        '
        SSUN_ReferenceLabel.AutoSize = True
        SSUN_ReferenceLabel.Location = New System.Drawing.Point(74, 268)
        SSUN_ReferenceLabel.Name = "SSUN_ReferenceLabel"
        SSUN_ReferenceLabel.Size = New System.Drawing.Size(115, 16)
        SSUN_ReferenceLabel.TabIndex = 4
        SSUN_ReferenceLabel.Text = "SSUN-Reference:"
        '
        'SSUN_FeastLabel
        '
        SSUN_FeastLabel.AutoSize = True
        SSUN_FeastLabel.Location = New System.Drawing.Point(105, 290)
        SSUN_FeastLabel.Name = "SSUN_FeastLabel"
        SSUN_FeastLabel.Size = New System.Drawing.Size(86, 16)
        SSUN_FeastLabel.TabIndex = 6
        SSUN_FeastLabel.Text = "SSUN-Feast:"
        '
        'SSUN_ClassLabel
        '
        SSUN_ClassLabel.AutoSize = True
        SSUN_ClassLabel.Location = New System.Drawing.Point(106, 312)
        SSUN_ClassLabel.Name = "SSUN_ClassLabel"
        SSUN_ClassLabel.Size = New System.Drawing.Size(86, 16)
        SSUN_ClassLabel.TabIndex = 8
        SSUN_ClassLabel.Text = "SSUN-Class:"
        '
        'SSUN_Orthros_GospelLabel
        '
        SSUN_Orthros_GospelLabel.AutoSize = True
        SSUN_Orthros_GospelLabel.Location = New System.Drawing.Point(43, 334)
        SSUN_Orthros_GospelLabel.Name = "SSUN_Orthros_GospelLabel"
        SSUN_Orthros_GospelLabel.Size = New System.Drawing.Size(142, 16)
        SSUN_Orthros_GospelLabel.TabIndex = 10
        SSUN_Orthros_GospelLabel.Text = "SSUN-Orthros Gospel:"
        '
        'SSUN_Liturgy_TypeLabel
        '
        SSUN_Liturgy_TypeLabel.AutoSize = True
        SSUN_Liturgy_TypeLabel.Location = New System.Drawing.Point(61, 356)
        SSUN_Liturgy_TypeLabel.Name = "SSUN_Liturgy_TypeLabel"
        SSUN_Liturgy_TypeLabel.Size = New System.Drawing.Size(126, 16)
        SSUN_Liturgy_TypeLabel.TabIndex = 12
        SSUN_Liturgy_TypeLabel.Text = "SSUN-Liturgy Type:"
        '
        'SSUN_AntiphonsLabel
        '
        SSUN_AntiphonsLabel.AutoSize = True
        SSUN_AntiphonsLabel.Location = New System.Drawing.Point(77, 378)
        SSUN_AntiphonsLabel.Name = "SSUN_AntiphonsLabel"
        SSUN_AntiphonsLabel.Size = New System.Drawing.Size(111, 16)
        SSUN_AntiphonsLabel.TabIndex = 14
        SSUN_AntiphonsLabel.Text = "SSUN-Antiphons:"
        '
        'SSUN_IsozikonLabel
        '
        SSUN_IsozikonLabel.AutoSize = True
        SSUN_IsozikonLabel.Location = New System.Drawing.Point(89, 400)
        SSUN_IsozikonLabel.Name = "SSUN_IsozikonLabel"
        SSUN_IsozikonLabel.Size = New System.Drawing.Size(101, 16)
        SSUN_IsozikonLabel.TabIndex = 16
        SSUN_IsozikonLabel.Text = "SSUN-Isozikon:"
        '
        'SSUN_Troparion1Label
        '
        SSUN_Troparion1Label.AutoSize = True
        SSUN_Troparion1Label.Location = New System.Drawing.Point(70, 422)
        SSUN_Troparion1Label.Name = "SSUN_Troparion1Label"
        SSUN_Troparion1Label.Size = New System.Drawing.Size(118, 16)
        SSUN_Troparion1Label.TabIndex = 18
        SSUN_Troparion1Label.Text = "SSUN-Troparion1:"
        '
        'SSUN_Troparion2Label
        '
        SSUN_Troparion2Label.AutoSize = True
        SSUN_Troparion2Label.Location = New System.Drawing.Point(70, 444)
        SSUN_Troparion2Label.Name = "SSUN_Troparion2Label"
        SSUN_Troparion2Label.Size = New System.Drawing.Size(118, 16)
        SSUN_Troparion2Label.TabIndex = 20
        SSUN_Troparion2Label.Text = "SSUN-Troparion2:"
        '
        'SSUN_Troparion3Label
        '
        SSUN_Troparion3Label.AutoSize = True
        SSUN_Troparion3Label.Location = New System.Drawing.Point(70, 466)
        SSUN_Troparion3Label.Name = "SSUN_Troparion3Label"
        SSUN_Troparion3Label.Size = New System.Drawing.Size(118, 16)
        SSUN_Troparion3Label.TabIndex = 22
        SSUN_Troparion3Label.Text = "SSUN-Troparion3:"
        '
        'SSUN_Kondakion1Label
        '
        SSUN_Kondakion1Label.AutoSize = True
        SSUN_Kondakion1Label.Location = New System.Drawing.Point(65, 488)
        SSUN_Kondakion1Label.Name = "SSUN_Kondakion1Label"
        SSUN_Kondakion1Label.Size = New System.Drawing.Size(123, 16)
        SSUN_Kondakion1Label.TabIndex = 24
        SSUN_Kondakion1Label.Text = "SSUN-Kondakion1:"
        '
        'SSUN_Kondakion2Label
        '
        SSUN_Kondakion2Label.AutoSize = True
        SSUN_Kondakion2Label.Location = New System.Drawing.Point(65, 510)
        SSUN_Kondakion2Label.Name = "SSUN_Kondakion2Label"
        SSUN_Kondakion2Label.Size = New System.Drawing.Size(123, 16)
        SSUN_Kondakion2Label.TabIndex = 26
        SSUN_Kondakion2Label.Text = "SSUN-Kondakion2:"
        '
        'SSUN_TrisagionLabel
        '
        SSUN_TrisagionLabel.AutoSize = True
        SSUN_TrisagionLabel.Location = New System.Drawing.Point(81, 532)
        SSUN_TrisagionLabel.Name = "SSUN_TrisagionLabel"
        SSUN_TrisagionLabel.Size = New System.Drawing.Size(109, 16)
        SSUN_TrisagionLabel.TabIndex = 28
        SSUN_TrisagionLabel.Text = "SSUN-Trisagion:"
        '
        'SSUN_Liturgy_EpistleLabel
        '
        SSUN_Liturgy_EpistleLabel.AutoSize = True
        SSUN_Liturgy_EpistleLabel.Location = New System.Drawing.Point(51, 554)
        SSUN_Liturgy_EpistleLabel.Name = "SSUN_Liturgy_EpistleLabel"
        SSUN_Liturgy_EpistleLabel.Size = New System.Drawing.Size(135, 16)
        SSUN_Liturgy_EpistleLabel.TabIndex = 30
        SSUN_Liturgy_EpistleLabel.Text = "SSUN-Liturgy Epistle:"
        '
        'SSUN_Liturgy_GospelLabel
        '
        SSUN_Liturgy_GospelLabel.AutoSize = True
        SSUN_Liturgy_GospelLabel.Location = New System.Drawing.Point(48, 576)
        SSUN_Liturgy_GospelLabel.Name = "SSUN_Liturgy_GospelLabel"
        SSUN_Liturgy_GospelLabel.Size = New System.Drawing.Size(138, 16)
        SSUN_Liturgy_GospelLabel.TabIndex = 32
        SSUN_Liturgy_GospelLabel.Text = "SSUN-Liturgy Gospel:"
        '
        'SSUN_HirmosLabel
        '
        SSUN_HirmosLabel.AutoSize = True
        SSUN_HirmosLabel.Location = New System.Drawing.Point(96, 598)
        SSUN_HirmosLabel.Name = "SSUN_HirmosLabel"
        SSUN_HirmosLabel.Size = New System.Drawing.Size(95, 16)
        SSUN_HirmosLabel.TabIndex = 34
        SSUN_HirmosLabel.Text = "SSUN-Hirmos:"
        '
        'SSUN_KinonikonLabel
        '
        SSUN_KinonikonLabel.AutoSize = True
        SSUN_KinonikonLabel.Location = New System.Drawing.Point(78, 620)
        SSUN_KinonikonLabel.Name = "SSUN_KinonikonLabel"
        SSUN_KinonikonLabel.Size = New System.Drawing.Size(110, 16)
        SSUN_KinonikonLabel.TabIndex = 36
        SSUN_KinonikonLabel.Text = "SSUN-Kinonikon:"
        '
        'SSUN_Post_CommunionLabel
        '
        SSUN_Post_CommunionLabel.AutoSize = True
        SSUN_Post_CommunionLabel.Location = New System.Drawing.Point(34, 642)
        SSUN_Post_CommunionLabel.Name = "SSUN_Post_CommunionLabel"
        SSUN_Post_CommunionLabel.Size = New System.Drawing.Size(153, 16)
        SSUN_Post_CommunionLabel.TabIndex = 38
        SSUN_Post_CommunionLabel.Text = "SSUN-Post Communion:"
        '
        'SSUN_ApolysisLabel
        '
        SSUN_ApolysisLabel.AutoSize = True
        SSUN_ApolysisLabel.Location = New System.Drawing.Point(88, 664)
        SSUN_ApolysisLabel.Name = "SSUN_ApolysisLabel"
        SSUN_ApolysisLabel.Size = New System.Drawing.Size(104, 16)
        SSUN_ApolysisLabel.TabIndex = 40
        SSUN_ApolysisLabel.Text = "SSUN-Apolysis:"
        '
        'SSUN_Special_BlessingsLabel
        '
        SSUN_Special_BlessingsLabel.AutoSize = True
        SSUN_Special_BlessingsLabel.Location = New System.Drawing.Point(30, 686)
        SSUN_Special_BlessingsLabel.Name = "SSUN_Special_BlessingsLabel"
        SSUN_Special_BlessingsLabel.Size = New System.Drawing.Size(160, 16)
        SSUN_Special_BlessingsLabel.TabIndex = 42
        SSUN_Special_BlessingsLabel.Text = "SSUN-Special Blessings:"
        '
        'SSnIndexLabel
        '
        SSnIndexLabel.AutoSize = True
        SSnIndexLabel.Location = New System.Drawing.Point(786, 46)
        SSnIndexLabel.Name = "SSnIndexLabel"
        SSnIndexLabel.Size = New System.Drawing.Size(70, 16)
        SSnIndexLabel.TabIndex = 44
        SSnIndexLabel.Text = "SSn Index:"
        '
        'SSnReading1Label
        '
        SSnReading1Label.AutoSize = True
        SSnReading1Label.Location = New System.Drawing.Point(758, 68)
        SSnReading1Label.Name = "SSnReading1Label"
        SSnReading1Label.Size = New System.Drawing.Size(97, 16)
        SSnReading1Label.TabIndex = 46
        SSnReading1Label.Text = "SSn Reading1:"
        '
        'SSnReading2Label
        '
        SSnReading2Label.AutoSize = True
        SSnReading2Label.Location = New System.Drawing.Point(758, 90)
        SSnReading2Label.Name = "SSnReading2Label"
        SSnReading2Label.Size = New System.Drawing.Size(97, 16)
        SSnReading2Label.TabIndex = 48
        SSnReading2Label.Text = "SSn Reading2:"
        '
        'SSnReading3Label
        '
        SSnReading3Label.AutoSize = True
        SSnReading3Label.Location = New System.Drawing.Point(758, 112)
        SSnReading3Label.Name = "SSnReading3Label"
        SSnReading3Label.Size = New System.Drawing.Size(97, 16)
        SSnReading3Label.TabIndex = 50
        SSnReading3Label.Text = "SSn Reading3:"
        '
        'SSnReading4Label
        '
        SSnReading4Label.AutoSize = True
        SSnReading4Label.Location = New System.Drawing.Point(758, 134)
        SSnReading4Label.Name = "SSnReading4Label"
        SSnReading4Label.Size = New System.Drawing.Size(97, 16)
        SSnReading4Label.TabIndex = 52
        SSnReading4Label.Text = "SSn Reading4:"
        '
        'SSnReading5Label
        '
        SSnReading5Label.AutoSize = True
        SSnReading5Label.Location = New System.Drawing.Point(758, 156)
        SSnReading5Label.Name = "SSnReading5Label"
        SSnReading5Label.Size = New System.Drawing.Size(97, 16)
        SSnReading5Label.TabIndex = 54
        SSnReading5Label.Text = "SSn Reading5:"
        '
        'SSnReading6Label
        '
        SSnReading6Label.AutoSize = True
        SSnReading6Label.Location = New System.Drawing.Point(758, 178)
        SSnReading6Label.Name = "SSnReading6Label"
        SSnReading6Label.Size = New System.Drawing.Size(97, 16)
        SSnReading6Label.TabIndex = 56
        SSnReading6Label.Text = "SSn Reading6:"
        '
        'SSnReading7Label
        '
        SSnReading7Label.AutoSize = True
        SSnReading7Label.Location = New System.Drawing.Point(758, 200)
        SSnReading7Label.Name = "SSnReading7Label"
        SSnReading7Label.Size = New System.Drawing.Size(97, 16)
        SSnReading7Label.TabIndex = 58
        SSnReading7Label.Text = "SSn Reading7:"
        '
        'SSnReading8Label
        '
        SSnReading8Label.AutoSize = True
        SSnReading8Label.Location = New System.Drawing.Point(758, 222)
        SSnReading8Label.Name = "SSnReading8Label"
        SSnReading8Label.Size = New System.Drawing.Size(97, 16)
        SSnReading8Label.TabIndex = 60
        SSnReading8Label.Text = "SSn Reading8:"
        '
        'SSnReading9Label
        '
        SSnReading9Label.AutoSize = True
        SSnReading9Label.Location = New System.Drawing.Point(758, 244)
        SSnReading9Label.Name = "SSnReading9Label"
        SSnReading9Label.Size = New System.Drawing.Size(97, 16)
        SSnReading9Label.TabIndex = 62
        SSnReading9Label.Text = "SSn Reading9:"
        '
        'DSS_IndexLabel
        '
        DSS_IndexLabel.AutoSize = True
        DSS_IndexLabel.Location = New System.Drawing.Point(486, 246)
        DSS_IndexLabel.Name = "DSS_IndexLabel"
        DSS_IndexLabel.Size = New System.Drawing.Size(75, 16)
        DSS_IndexLabel.TabIndex = 64
        DSS_IndexLabel.Text = "d SS-Index:"
        '
        'DSS_AntiphonsLabel
        '
        DSS_AntiphonsLabel.AutoSize = True
        DSS_AntiphonsLabel.Location = New System.Drawing.Point(456, 378)
        DSS_AntiphonsLabel.Name = "DSS_AntiphonsLabel"
        DSS_AntiphonsLabel.Size = New System.Drawing.Size(102, 16)
        DSS_AntiphonsLabel.TabIndex = 66
        DSS_AntiphonsLabel.Text = "d SS-Antiphons:"
        '
        'DSS_IsozikonLabel
        '
        DSS_IsozikonLabel.AutoSize = True
        DSS_IsozikonLabel.Location = New System.Drawing.Point(468, 400)
        DSS_IsozikonLabel.Name = "DSS_IsozikonLabel"
        DSS_IsozikonLabel.Size = New System.Drawing.Size(92, 16)
        DSS_IsozikonLabel.TabIndex = 68
        DSS_IsozikonLabel.Text = "d SS-Isozikon:"
        '
        'DSS_Troparion1Label
        '
        DSS_Troparion1Label.AutoSize = True
        DSS_Troparion1Label.Location = New System.Drawing.Point(449, 422)
        DSS_Troparion1Label.Name = "DSS_Troparion1Label"
        DSS_Troparion1Label.Size = New System.Drawing.Size(109, 16)
        DSS_Troparion1Label.TabIndex = 70
        DSS_Troparion1Label.Text = "d SS-Troparion1:"
        '
        'DSS_Troparion2Label
        '
        DSS_Troparion2Label.AutoSize = True
        DSS_Troparion2Label.Location = New System.Drawing.Point(449, 444)
        DSS_Troparion2Label.Name = "DSS_Troparion2Label"
        DSS_Troparion2Label.Size = New System.Drawing.Size(109, 16)
        DSS_Troparion2Label.TabIndex = 72
        DSS_Troparion2Label.Text = "d SS-Troparion2:"
        '
        'DSS_Troparion3Label
        '
        DSS_Troparion3Label.AutoSize = True
        DSS_Troparion3Label.Location = New System.Drawing.Point(449, 466)
        DSS_Troparion3Label.Name = "DSS_Troparion3Label"
        DSS_Troparion3Label.Size = New System.Drawing.Size(109, 16)
        DSS_Troparion3Label.TabIndex = 74
        DSS_Troparion3Label.Text = "d SS-Troparion3:"
        '
        'DSS_Kondakion1Label
        '
        DSS_Kondakion1Label.AutoSize = True
        DSS_Kondakion1Label.Location = New System.Drawing.Point(444, 488)
        DSS_Kondakion1Label.Name = "DSS_Kondakion1Label"
        DSS_Kondakion1Label.Size = New System.Drawing.Size(114, 16)
        DSS_Kondakion1Label.TabIndex = 76
        DSS_Kondakion1Label.Text = "d SS-Kondakion1:"
        '
        'DSS_Kondakion2Label
        '
        DSS_Kondakion2Label.AutoSize = True
        DSS_Kondakion2Label.Location = New System.Drawing.Point(444, 510)
        DSS_Kondakion2Label.Name = "DSS_Kondakion2Label"
        DSS_Kondakion2Label.Size = New System.Drawing.Size(114, 16)
        DSS_Kondakion2Label.TabIndex = 78
        DSS_Kondakion2Label.Text = "d SS-Kondakion2:"
        '
        'DSS_TrisagionLabel
        '
        DSS_TrisagionLabel.AutoSize = True
        DSS_TrisagionLabel.Location = New System.Drawing.Point(460, 532)
        DSS_TrisagionLabel.Name = "DSS_TrisagionLabel"
        DSS_TrisagionLabel.Size = New System.Drawing.Size(100, 16)
        DSS_TrisagionLabel.TabIndex = 80
        DSS_TrisagionLabel.Text = "d SS-Trisagion:"
        '
        'DSS_Liturgy_EpistleLabel
        '
        DSS_Liturgy_EpistleLabel.AutoSize = True
        DSS_Liturgy_EpistleLabel.Location = New System.Drawing.Point(430, 554)
        DSS_Liturgy_EpistleLabel.Name = "DSS_Liturgy_EpistleLabel"
        DSS_Liturgy_EpistleLabel.Size = New System.Drawing.Size(126, 16)
        DSS_Liturgy_EpistleLabel.TabIndex = 82
        DSS_Liturgy_EpistleLabel.Text = "d SS-Liturgy Epistle:"
        '
        'DSS_Liturgy_GospelLabel
        '
        DSS_Liturgy_GospelLabel.AutoSize = True
        DSS_Liturgy_GospelLabel.Location = New System.Drawing.Point(427, 576)
        DSS_Liturgy_GospelLabel.Name = "DSS_Liturgy_GospelLabel"
        DSS_Liturgy_GospelLabel.Size = New System.Drawing.Size(129, 16)
        DSS_Liturgy_GospelLabel.TabIndex = 84
        DSS_Liturgy_GospelLabel.Text = "d SS-Liturgy Gospel:"
        '
        'DSS_HirmosLabel
        '
        DSS_HirmosLabel.AutoSize = True
        DSS_HirmosLabel.Location = New System.Drawing.Point(475, 598)
        DSS_HirmosLabel.Name = "DSS_HirmosLabel"
        DSS_HirmosLabel.Size = New System.Drawing.Size(86, 16)
        DSS_HirmosLabel.TabIndex = 86
        DSS_HirmosLabel.Text = "d SS-Hirmos:"
        '
        'DSS_KinonikonLabel
        '
        DSS_KinonikonLabel.AutoSize = True
        DSS_KinonikonLabel.Location = New System.Drawing.Point(457, 620)
        DSS_KinonikonLabel.Name = "DSS_KinonikonLabel"
        DSS_KinonikonLabel.Size = New System.Drawing.Size(101, 16)
        DSS_KinonikonLabel.TabIndex = 88
        DSS_KinonikonLabel.Text = "d SS-Kinonikon:"
        '
        'DSS_ApolysisLabel
        '
        DSS_ApolysisLabel.AutoSize = True
        DSS_ApolysisLabel.Location = New System.Drawing.Point(467, 664)
        DSS_ApolysisLabel.Name = "DSS_ApolysisLabel"
        DSS_ApolysisLabel.Size = New System.Drawing.Size(95, 16)
        DSS_ApolysisLabel.TabIndex = 90
        DSS_ApolysisLabel.Text = "d SS-Apolysis:"
        '
        'DSS_Field1Label
        '
        DSS_Field1Label.AutoSize = True
        DSS_Field1Label.Location = New System.Drawing.Point(1049, 463)
        DSS_Field1Label.Name = "DSS_Field1Label"
        DSS_Field1Label.Size = New System.Drawing.Size(80, 16)
        DSS_Field1Label.TabIndex = 92
        DSS_Field1Label.Text = "d SS-Field1:"
        '
        'DSS_Field2Label
        '
        DSS_Field2Label.AutoSize = True
        DSS_Field2Label.Location = New System.Drawing.Point(1049, 485)
        DSS_Field2Label.Name = "DSS_Field2Label"
        DSS_Field2Label.Size = New System.Drawing.Size(80, 16)
        DSS_Field2Label.TabIndex = 94
        DSS_Field2Label.Text = "d SS-Field2:"
        '
        'DSS_Field3Label
        '
        DSS_Field3Label.AutoSize = True
        DSS_Field3Label.Location = New System.Drawing.Point(1049, 509)
        DSS_Field3Label.Name = "DSS_Field3Label"
        DSS_Field3Label.Size = New System.Drawing.Size(80, 16)
        DSS_Field3Label.TabIndex = 96
        DSS_Field3Label.Text = "d SS-Field3:"
        '
        'SpecialSunBindingNavigator
        '
        Me.SpecialSunBindingNavigator.AddNewItem = Nothing
        Me.SpecialSunBindingNavigator.BindingSource = Me.SpecialSunBindingSource
        Me.SpecialSunBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SpecialSunBindingNavigator.DeleteItem = Nothing
        Me.SpecialSunBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.SpecialSunBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.SpecialSunBindingNavigatorSaveItem})
        Me.SpecialSunBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SpecialSunBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SpecialSunBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SpecialSunBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SpecialSunBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SpecialSunBindingNavigator.Name = "SpecialSunBindingNavigator"
        Me.SpecialSunBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SpecialSunBindingNavigator.Size = New System.Drawing.Size(1328, 27)
        Me.SpecialSunBindingNavigator.TabIndex = 0
        Me.SpecialSunBindingNavigator.Text = "BindingNavigator1"
        '
        'SpecialSunBindingSource
        '
        Me.SpecialSunBindingSource.DataMember = "SpecialSun"
        Me.SpecialSunBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'SpecialSunBindingNavigatorSaveItem
        '
        Me.SpecialSunBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SpecialSunBindingNavigatorSaveItem.Image = CType(resources.GetObject("SpecialSunBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SpecialSunBindingNavigatorSaveItem.Name = "SpecialSunBindingNavigatorSaveItem"
        Me.SpecialSunBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.SpecialSunBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SpecialSunDataGridView
        '
        Me.SpecialSunDataGridView.AllowUserToAddRows = False
        Me.SpecialSunDataGridView.AllowUserToDeleteRows = False
        Me.SpecialSunDataGridView.AllowUserToResizeColumns = False
        Me.SpecialSunDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.SpecialSunDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SpecialSunDataGridView.AutoGenerateColumns = False
        Me.SpecialSunDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SpecialSunDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SpecialSunDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SpecialSunDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SpecialSunDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.SpecialSunDataGridView.DataSource = Me.SpecialSunBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SpecialSunDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.SpecialSunDataGridView.Location = New System.Drawing.Point(14, 43)
        Me.SpecialSunDataGridView.Name = "SpecialSunDataGridView"
        Me.SpecialSunDataGridView.RowHeadersVisible = False
        Me.SpecialSunDataGridView.RowHeadersWidth = 51
        Me.SpecialSunDataGridView.RowTemplate.Height = 24
        Me.SpecialSunDataGridView.Size = New System.Drawing.Size(710, 190)
        Me.SpecialSunDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SSUN-Index"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SSUN-Index"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SSUN-Feast"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SSUN-Feast"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 450
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SSUN-Class"
        Me.DataGridViewTextBoxColumn4.HeaderText = "SSUN-Class"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'SSUN_IndexTextBox
        '
        Me.SSUN_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_IndexTextBox.Location = New System.Drawing.Point(209, 243)
        Me.SSUN_IndexTextBox.Name = "SSUN_IndexTextBox"
        Me.SSUN_IndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSUN_IndexTextBox.TabIndex = 3
        Me.SSUN_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSUN_ReferenceTextBox
        '
        Me.SSUN_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_ReferenceTextBox.Location = New System.Drawing.Point(209, 265)
        Me.SSUN_ReferenceTextBox.Name = "SSUN_ReferenceTextBox"
        Me.SSUN_ReferenceTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSUN_ReferenceTextBox.TabIndex = 5
        Me.SSUN_ReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSUN_FeastTextBox
        '
        Me.SSUN_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_FeastTextBox.Location = New System.Drawing.Point(209, 287)
        Me.SSUN_FeastTextBox.Name = "SSUN_FeastTextBox"
        Me.SSUN_FeastTextBox.Size = New System.Drawing.Size(615, 22)
        Me.SSUN_FeastTextBox.TabIndex = 7
        '
        'SSUN_ClassTextBox
        '
        Me.SSUN_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_ClassTextBox.Location = New System.Drawing.Point(209, 309)
        Me.SSUN_ClassTextBox.Name = "SSUN_ClassTextBox"
        Me.SSUN_ClassTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSUN_ClassTextBox.TabIndex = 9
        Me.SSUN_ClassTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSUN_Orthros_GospelTextBox
        '
        Me.SSUN_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Orthros_GospelTextBox.Location = New System.Drawing.Point(209, 331)
        Me.SSUN_Orthros_GospelTextBox.Name = "SSUN_Orthros_GospelTextBox"
        Me.SSUN_Orthros_GospelTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Orthros_GospelTextBox.TabIndex = 11
        Me.SSUN_Orthros_GospelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSUN_Liturgy_TypeTextBox
        '
        Me.SSUN_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Liturgy_TypeTextBox.Location = New System.Drawing.Point(209, 353)
        Me.SSUN_Liturgy_TypeTextBox.Name = "SSUN_Liturgy_TypeTextBox"
        Me.SSUN_Liturgy_TypeTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSUN_Liturgy_TypeTextBox.TabIndex = 13
        Me.SSUN_Liturgy_TypeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSUN_AntiphonsTextBox
        '
        Me.SSUN_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_AntiphonsTextBox.Location = New System.Drawing.Point(209, 375)
        Me.SSUN_AntiphonsTextBox.Name = "SSUN_AntiphonsTextBox"
        Me.SSUN_AntiphonsTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_AntiphonsTextBox.TabIndex = 15
        '
        'SSUN_IsozikonTextBox
        '
        Me.SSUN_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_IsozikonTextBox.Location = New System.Drawing.Point(209, 397)
        Me.SSUN_IsozikonTextBox.Name = "SSUN_IsozikonTextBox"
        Me.SSUN_IsozikonTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_IsozikonTextBox.TabIndex = 17
        '
        'SSUN_Troparion1TextBox
        '
        Me.SSUN_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Troparion1TextBox.Location = New System.Drawing.Point(209, 419)
        Me.SSUN_Troparion1TextBox.Name = "SSUN_Troparion1TextBox"
        Me.SSUN_Troparion1TextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Troparion1TextBox.TabIndex = 19
        '
        'SSUN_Troparion2TextBox
        '
        Me.SSUN_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Troparion2TextBox.Location = New System.Drawing.Point(209, 441)
        Me.SSUN_Troparion2TextBox.Name = "SSUN_Troparion2TextBox"
        Me.SSUN_Troparion2TextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Troparion2TextBox.TabIndex = 21
        '
        'SSUN_Troparion3TextBox
        '
        Me.SSUN_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Troparion3TextBox.Location = New System.Drawing.Point(209, 463)
        Me.SSUN_Troparion3TextBox.Name = "SSUN_Troparion3TextBox"
        Me.SSUN_Troparion3TextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Troparion3TextBox.TabIndex = 23
        '
        'SSUN_Kondakion1TextBox
        '
        Me.SSUN_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Kondakion1TextBox.Location = New System.Drawing.Point(209, 485)
        Me.SSUN_Kondakion1TextBox.Name = "SSUN_Kondakion1TextBox"
        Me.SSUN_Kondakion1TextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Kondakion1TextBox.TabIndex = 25
        '
        'SSUN_Kondakion2TextBox
        '
        Me.SSUN_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Kondakion2TextBox.Location = New System.Drawing.Point(209, 507)
        Me.SSUN_Kondakion2TextBox.Name = "SSUN_Kondakion2TextBox"
        Me.SSUN_Kondakion2TextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Kondakion2TextBox.TabIndex = 27
        '
        'SSUN_TrisagionTextBox
        '
        Me.SSUN_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_TrisagionTextBox.Location = New System.Drawing.Point(209, 529)
        Me.SSUN_TrisagionTextBox.Name = "SSUN_TrisagionTextBox"
        Me.SSUN_TrisagionTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_TrisagionTextBox.TabIndex = 29
        '
        'SSUN_Liturgy_EpistleTextBox
        '
        Me.SSUN_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(209, 551)
        Me.SSUN_Liturgy_EpistleTextBox.Name = "SSUN_Liturgy_EpistleTextBox"
        Me.SSUN_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Liturgy_EpistleTextBox.TabIndex = 31
        '
        'SSUN_Liturgy_GospelTextBox
        '
        Me.SSUN_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Liturgy_GospelTextBox.Location = New System.Drawing.Point(209, 573)
        Me.SSUN_Liturgy_GospelTextBox.Name = "SSUN_Liturgy_GospelTextBox"
        Me.SSUN_Liturgy_GospelTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Liturgy_GospelTextBox.TabIndex = 33
        '
        'SSUN_HirmosTextBox
        '
        Me.SSUN_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_HirmosTextBox.Location = New System.Drawing.Point(209, 595)
        Me.SSUN_HirmosTextBox.Name = "SSUN_HirmosTextBox"
        Me.SSUN_HirmosTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_HirmosTextBox.TabIndex = 35
        '
        'SSUN_KinonikonTextBox
        '
        Me.SSUN_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_KinonikonTextBox.Location = New System.Drawing.Point(209, 617)
        Me.SSUN_KinonikonTextBox.Name = "SSUN_KinonikonTextBox"
        Me.SSUN_KinonikonTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_KinonikonTextBox.TabIndex = 37
        '
        'SSUN_Post_CommunionTextBox
        '
        Me.SSUN_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Post_CommunionTextBox.Location = New System.Drawing.Point(209, 639)
        Me.SSUN_Post_CommunionTextBox.Name = "SSUN_Post_CommunionTextBox"
        Me.SSUN_Post_CommunionTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Post_CommunionTextBox.TabIndex = 39
        '
        'SSUN_ApolysisTextBox
        '
        Me.SSUN_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_ApolysisTextBox.Location = New System.Drawing.Point(209, 661)
        Me.SSUN_ApolysisTextBox.Name = "SSUN_ApolysisTextBox"
        Me.SSUN_ApolysisTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_ApolysisTextBox.TabIndex = 41
        '
        'SSUN_Special_BlessingsTextBox
        '
        Me.SSUN_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Special_BlessingsTextBox.Location = New System.Drawing.Point(209, 683)
        Me.SSUN_Special_BlessingsTextBox.Name = "SSUN_Special_BlessingsTextBox"
        Me.SSUN_Special_BlessingsTextBox.Size = New System.Drawing.Size(158, 22)
        Me.SSUN_Special_BlessingsTextBox.TabIndex = 43
        '
        'SSnIndexTextBox
        '
        Me.SSnIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnIndexTextBox.Location = New System.Drawing.Point(874, 43)
        Me.SSnIndexTextBox.Name = "SSnIndexTextBox"
        Me.SSnIndexTextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnIndexTextBox.TabIndex = 45
        '
        'SSnReadingsBindingSource
        '
        Me.SSnReadingsBindingSource.DataMember = "SSnReadings"
        Me.SSnReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SSnReading1TextBox
        '
        Me.SSnReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading1TextBox.Location = New System.Drawing.Point(874, 65)
        Me.SSnReading1TextBox.Name = "SSnReading1TextBox"
        Me.SSnReading1TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading1TextBox.TabIndex = 47
        '
        'SSnReading2TextBox
        '
        Me.SSnReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading2TextBox.Location = New System.Drawing.Point(874, 87)
        Me.SSnReading2TextBox.Name = "SSnReading2TextBox"
        Me.SSnReading2TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading2TextBox.TabIndex = 49
        '
        'SSnReading3TextBox
        '
        Me.SSnReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading3TextBox.Location = New System.Drawing.Point(874, 109)
        Me.SSnReading3TextBox.Name = "SSnReading3TextBox"
        Me.SSnReading3TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading3TextBox.TabIndex = 51
        '
        'SSnReading4TextBox
        '
        Me.SSnReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading4TextBox.Location = New System.Drawing.Point(874, 131)
        Me.SSnReading4TextBox.Name = "SSnReading4TextBox"
        Me.SSnReading4TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading4TextBox.TabIndex = 53
        '
        'SSnReading5TextBox
        '
        Me.SSnReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading5TextBox.Location = New System.Drawing.Point(874, 153)
        Me.SSnReading5TextBox.Name = "SSnReading5TextBox"
        Me.SSnReading5TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading5TextBox.TabIndex = 55
        '
        'SSnReading6TextBox
        '
        Me.SSnReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading6TextBox.Location = New System.Drawing.Point(874, 175)
        Me.SSnReading6TextBox.Name = "SSnReading6TextBox"
        Me.SSnReading6TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading6TextBox.TabIndex = 57
        '
        'SSnReading7TextBox
        '
        Me.SSnReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading7TextBox.Location = New System.Drawing.Point(874, 197)
        Me.SSnReading7TextBox.Name = "SSnReading7TextBox"
        Me.SSnReading7TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading7TextBox.TabIndex = 59
        '
        'SSnReading8TextBox
        '
        Me.SSnReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading8TextBox.Location = New System.Drawing.Point(874, 219)
        Me.SSnReading8TextBox.Name = "SSnReading8TextBox"
        Me.SSnReading8TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading8TextBox.TabIndex = 61
        '
        'SSnReading9TextBox
        '
        Me.SSnReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading9TextBox.Location = New System.Drawing.Point(874, 241)
        Me.SSnReading9TextBox.Name = "SSnReading9TextBox"
        Me.SSnReading9TextBox.Size = New System.Drawing.Size(409, 22)
        Me.SSnReading9TextBox.TabIndex = 63
        '
        'SSnReadingsTableAdapter
        '
        Me.SSnReadingsTableAdapter.ClearBeforeFill = True
        '
        'SpecialSunTableAdapter
        '
        Me.SpecialSunTableAdapter.ClearBeforeFill = True
        '
        'DetailedSSunBindingSource
        '
        Me.DetailedSSunBindingSource.DataMember = "DetailedSSun"
        Me.DetailedSSunBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedSSunTableAdapter
        '
        Me.DetailedSSunTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DetailedSSunTableAdapter = Me.DetailedSSunTableAdapter
        Me.TableAdapterManager.DetailedTriodionTableAdapter = Nothing
        Me.TableAdapterManager.EothenaTableAdapter = Nothing
        Me.TableAdapterManager.MenaionTableAdapter = Nothing
        Me.TableAdapterManager.mvReadingsTableAdapter = Nothing
        Me.TableAdapterManager.OCTOECHOSTableAdapter = Nothing
        Me.TableAdapterManager.SpecialSaturdayTableAdapter = Nothing
        Me.TableAdapterManager.SpecialSunTableAdapter = Me.SpecialSunTableAdapter
        Me.TableAdapterManager.SSnReadingsTableAdapter = Me.SSnReadingsTableAdapter
        Me.TableAdapterManager.SStReadingsTableAdapter = Nothing
        Me.TableAdapterManager.TriodionTableAdapter = Nothing
        Me.TableAdapterManager.tvReadingsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WorkMenaionTableAdapter = Nothing
        '
        'DSS_IndexTextBox
        '
        Me.DSS_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_IndexTextBox.Location = New System.Drawing.Point(575, 243)
        Me.DSS_IndexTextBox.Name = "DSS_IndexTextBox"
        Me.DSS_IndexTextBox.Size = New System.Drawing.Size(54, 22)
        Me.DSS_IndexTextBox.TabIndex = 99
        Me.DSS_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DSS_AntiphonsTextBox
        '
        Me.DSS_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_AntiphonsTextBox.Location = New System.Drawing.Point(575, 375)
        Me.DSS_AntiphonsTextBox.Name = "DSS_AntiphonsTextBox"
        Me.DSS_AntiphonsTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_AntiphonsTextBox.TabIndex = 101
        '
        'DSS_IsozikonTextBox
        '
        Me.DSS_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_IsozikonTextBox.Location = New System.Drawing.Point(575, 397)
        Me.DSS_IsozikonTextBox.Name = "DSS_IsozikonTextBox"
        Me.DSS_IsozikonTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_IsozikonTextBox.TabIndex = 103
        '
        'DSS_Troparion1TextBox
        '
        Me.DSS_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Troparion1TextBox.Location = New System.Drawing.Point(575, 419)
        Me.DSS_Troparion1TextBox.Name = "DSS_Troparion1TextBox"
        Me.DSS_Troparion1TextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Troparion1TextBox.TabIndex = 105
        '
        'DSS_Troparion2TextBox
        '
        Me.DSS_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Troparion2TextBox.Location = New System.Drawing.Point(575, 441)
        Me.DSS_Troparion2TextBox.Name = "DSS_Troparion2TextBox"
        Me.DSS_Troparion2TextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Troparion2TextBox.TabIndex = 107
        '
        'DSS_Troparion3TextBox
        '
        Me.DSS_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Troparion3TextBox.Location = New System.Drawing.Point(575, 463)
        Me.DSS_Troparion3TextBox.Name = "DSS_Troparion3TextBox"
        Me.DSS_Troparion3TextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Troparion3TextBox.TabIndex = 109
        '
        'DSS_Kondakion1TextBox
        '
        Me.DSS_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Kondakion1TextBox.Location = New System.Drawing.Point(575, 485)
        Me.DSS_Kondakion1TextBox.Name = "DSS_Kondakion1TextBox"
        Me.DSS_Kondakion1TextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Kondakion1TextBox.TabIndex = 111
        '
        'DSS_Kondakion2TextBox
        '
        Me.DSS_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Kondakion2TextBox.Location = New System.Drawing.Point(575, 507)
        Me.DSS_Kondakion2TextBox.Name = "DSS_Kondakion2TextBox"
        Me.DSS_Kondakion2TextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Kondakion2TextBox.TabIndex = 113
        '
        'DSS_TrisagionTextBox
        '
        Me.DSS_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_TrisagionTextBox.Location = New System.Drawing.Point(575, 529)
        Me.DSS_TrisagionTextBox.Name = "DSS_TrisagionTextBox"
        Me.DSS_TrisagionTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_TrisagionTextBox.TabIndex = 115
        '
        'DSS_Liturgy_EpistleTextBox
        '
        Me.DSS_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(575, 551)
        Me.DSS_Liturgy_EpistleTextBox.Name = "DSS_Liturgy_EpistleTextBox"
        Me.DSS_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Liturgy_EpistleTextBox.TabIndex = 117
        '
        'DSS_Liturgy_GospelTextBox
        '
        Me.DSS_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Liturgy_GospelTextBox.Location = New System.Drawing.Point(575, 573)
        Me.DSS_Liturgy_GospelTextBox.Name = "DSS_Liturgy_GospelTextBox"
        Me.DSS_Liturgy_GospelTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_Liturgy_GospelTextBox.TabIndex = 119
        '
        'DSS_HirmosTextBox
        '
        Me.DSS_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_HirmosTextBox.Location = New System.Drawing.Point(575, 595)
        Me.DSS_HirmosTextBox.Name = "DSS_HirmosTextBox"
        Me.DSS_HirmosTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_HirmosTextBox.TabIndex = 121
        '
        'DSS_KinonikonTextBox
        '
        Me.DSS_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_KinonikonTextBox.Location = New System.Drawing.Point(575, 617)
        Me.DSS_KinonikonTextBox.Name = "DSS_KinonikonTextBox"
        Me.DSS_KinonikonTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_KinonikonTextBox.TabIndex = 123
        '
        'DSS_ApolysisTextBox
        '
        Me.DSS_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_ApolysisTextBox.Location = New System.Drawing.Point(575, 661)
        Me.DSS_ApolysisTextBox.Name = "DSS_ApolysisTextBox"
        Me.DSS_ApolysisTextBox.Size = New System.Drawing.Size(437, 22)
        Me.DSS_ApolysisTextBox.TabIndex = 125
        '
        'DSS_Field1TextBox
        '
        Me.DSS_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Field1TextBox.Location = New System.Drawing.Point(1142, 460)
        Me.DSS_Field1TextBox.Name = "DSS_Field1TextBox"
        Me.DSS_Field1TextBox.Size = New System.Drawing.Size(141, 22)
        Me.DSS_Field1TextBox.TabIndex = 127
        '
        'DSS_Field2TextBox
        '
        Me.DSS_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Field2TextBox.Location = New System.Drawing.Point(1142, 482)
        Me.DSS_Field2TextBox.Name = "DSS_Field2TextBox"
        Me.DSS_Field2TextBox.Size = New System.Drawing.Size(141, 22)
        Me.DSS_Field2TextBox.TabIndex = 129
        '
        'DSS_Field3TextBox
        '
        Me.DSS_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Field3TextBox.Location = New System.Drawing.Point(1142, 506)
        Me.DSS_Field3TextBox.Name = "DSS_Field3TextBox"
        Me.DSS_Field3TextBox.Size = New System.Drawing.Size(141, 22)
        Me.DSS_Field3TextBox.TabIndex = 131
        '
        'BASIC_SSUN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1328, 727)
        Me.Controls.Add(Me.DSS_IndexTextBox)
        Me.Controls.Add(Me.DSS_AntiphonsTextBox)
        Me.Controls.Add(Me.DSS_IsozikonTextBox)
        Me.Controls.Add(Me.DSS_Troparion1TextBox)
        Me.Controls.Add(Me.DSS_Troparion2TextBox)
        Me.Controls.Add(Me.DSS_Troparion3TextBox)
        Me.Controls.Add(Me.DSS_Kondakion1TextBox)
        Me.Controls.Add(Me.DSS_Kondakion2TextBox)
        Me.Controls.Add(Me.DSS_TrisagionTextBox)
        Me.Controls.Add(Me.DSS_Liturgy_EpistleTextBox)
        Me.Controls.Add(Me.DSS_Liturgy_GospelTextBox)
        Me.Controls.Add(Me.DSS_HirmosTextBox)
        Me.Controls.Add(Me.DSS_KinonikonTextBox)
        Me.Controls.Add(Me.DSS_ApolysisTextBox)
        Me.Controls.Add(Me.DSS_Field1TextBox)
        Me.Controls.Add(Me.DSS_Field2TextBox)
        Me.Controls.Add(Me.DSS_Field3TextBox)
        Me.Controls.Add(DSS_IndexLabel)
        Me.Controls.Add(DSS_AntiphonsLabel)
        Me.Controls.Add(DSS_IsozikonLabel)
        Me.Controls.Add(DSS_Troparion1Label)
        Me.Controls.Add(DSS_Troparion2Label)
        Me.Controls.Add(DSS_Troparion3Label)
        Me.Controls.Add(DSS_Kondakion1Label)
        Me.Controls.Add(DSS_Kondakion2Label)
        Me.Controls.Add(DSS_TrisagionLabel)
        Me.Controls.Add(DSS_Liturgy_EpistleLabel)
        Me.Controls.Add(DSS_Liturgy_GospelLabel)
        Me.Controls.Add(DSS_HirmosLabel)
        Me.Controls.Add(DSS_KinonikonLabel)
        Me.Controls.Add(DSS_ApolysisLabel)
        Me.Controls.Add(DSS_Field1Label)
        Me.Controls.Add(DSS_Field2Label)
        Me.Controls.Add(DSS_Field3Label)
        Me.Controls.Add(SSnIndexLabel)
        Me.Controls.Add(Me.SSnIndexTextBox)
        Me.Controls.Add(SSnReading1Label)
        Me.Controls.Add(Me.SSnReading1TextBox)
        Me.Controls.Add(SSnReading2Label)
        Me.Controls.Add(Me.SSnReading2TextBox)
        Me.Controls.Add(SSnReading3Label)
        Me.Controls.Add(Me.SSnReading3TextBox)
        Me.Controls.Add(SSnReading4Label)
        Me.Controls.Add(Me.SSnReading4TextBox)
        Me.Controls.Add(SSnReading5Label)
        Me.Controls.Add(Me.SSnReading5TextBox)
        Me.Controls.Add(SSnReading6Label)
        Me.Controls.Add(Me.SSnReading6TextBox)
        Me.Controls.Add(SSnReading7Label)
        Me.Controls.Add(Me.SSnReading7TextBox)
        Me.Controls.Add(SSnReading8Label)
        Me.Controls.Add(Me.SSnReading8TextBox)
        Me.Controls.Add(SSnReading9Label)
        Me.Controls.Add(Me.SSnReading9TextBox)
        Me.Controls.Add(SSUN_IndexLabel)
        Me.Controls.Add(Me.SSUN_IndexTextBox)
        Me.Controls.Add(SSUN_ReferenceLabel)
        Me.Controls.Add(Me.SSUN_ReferenceTextBox)
        Me.Controls.Add(SSUN_FeastLabel)
        Me.Controls.Add(Me.SSUN_FeastTextBox)
        Me.Controls.Add(SSUN_ClassLabel)
        Me.Controls.Add(Me.SSUN_ClassTextBox)
        Me.Controls.Add(SSUN_Orthros_GospelLabel)
        Me.Controls.Add(Me.SSUN_Orthros_GospelTextBox)
        Me.Controls.Add(SSUN_Liturgy_TypeLabel)
        Me.Controls.Add(Me.SSUN_Liturgy_TypeTextBox)
        Me.Controls.Add(SSUN_AntiphonsLabel)
        Me.Controls.Add(Me.SSUN_AntiphonsTextBox)
        Me.Controls.Add(SSUN_IsozikonLabel)
        Me.Controls.Add(Me.SSUN_IsozikonTextBox)
        Me.Controls.Add(SSUN_Troparion1Label)
        Me.Controls.Add(Me.SSUN_Troparion1TextBox)
        Me.Controls.Add(SSUN_Troparion2Label)
        Me.Controls.Add(Me.SSUN_Troparion2TextBox)
        Me.Controls.Add(SSUN_Troparion3Label)
        Me.Controls.Add(Me.SSUN_Troparion3TextBox)
        Me.Controls.Add(SSUN_Kondakion1Label)
        Me.Controls.Add(Me.SSUN_Kondakion1TextBox)
        Me.Controls.Add(SSUN_Kondakion2Label)
        Me.Controls.Add(Me.SSUN_Kondakion2TextBox)
        Me.Controls.Add(SSUN_TrisagionLabel)
        Me.Controls.Add(Me.SSUN_TrisagionTextBox)
        Me.Controls.Add(SSUN_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.SSUN_Liturgy_EpistleTextBox)
        Me.Controls.Add(SSUN_Liturgy_GospelLabel)
        Me.Controls.Add(Me.SSUN_Liturgy_GospelTextBox)
        Me.Controls.Add(SSUN_HirmosLabel)
        Me.Controls.Add(Me.SSUN_HirmosTextBox)
        Me.Controls.Add(SSUN_KinonikonLabel)
        Me.Controls.Add(Me.SSUN_KinonikonTextBox)
        Me.Controls.Add(SSUN_Post_CommunionLabel)
        Me.Controls.Add(Me.SSUN_Post_CommunionTextBox)
        Me.Controls.Add(SSUN_ApolysisLabel)
        Me.Controls.Add(Me.SSUN_ApolysisTextBox)
        Me.Controls.Add(SSUN_Special_BlessingsLabel)
        Me.Controls.Add(Me.SSUN_Special_BlessingsTextBox)
        Me.Controls.Add(Me.SpecialSunDataGridView)
        Me.Controls.Add(Me.SpecialSunBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BASIC_SSUN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "S P E C I A L     S U N D A Y S     D A T A"
        CType(Me.SpecialSunBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecialSunBindingNavigator.ResumeLayout(False)
        Me.SpecialSunBindingNavigator.PerformLayout()
        CType(Me.SpecialSunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialSunDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSnReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SpecialSunBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents SpecialSunBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents SpecialSunDataGridView As DataGridView
    Friend WithEvents SSUN_IndexTextBox As TextBox
    Friend WithEvents SSUN_ReferenceTextBox As TextBox
    Friend WithEvents SSUN_FeastTextBox As TextBox
    Friend WithEvents SSUN_ClassTextBox As TextBox
    Friend WithEvents SSUN_Orthros_GospelTextBox As TextBox
    Friend WithEvents SSUN_Liturgy_TypeTextBox As TextBox
    Friend WithEvents SSUN_AntiphonsTextBox As TextBox
    Friend WithEvents SSUN_IsozikonTextBox As TextBox
    Friend WithEvents SSUN_Troparion1TextBox As TextBox
    Friend WithEvents SSUN_Troparion2TextBox As TextBox
    Friend WithEvents SSUN_Troparion3TextBox As TextBox
    Friend WithEvents SSUN_Kondakion1TextBox As TextBox
    Friend WithEvents SSUN_Kondakion2TextBox As TextBox
    Friend WithEvents SSUN_TrisagionTextBox As TextBox
    Friend WithEvents SSUN_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents SSUN_Liturgy_GospelTextBox As TextBox
    Friend WithEvents SSUN_HirmosTextBox As TextBox
    Friend WithEvents SSUN_KinonikonTextBox As TextBox
    Friend WithEvents SSUN_Post_CommunionTextBox As TextBox
    Friend WithEvents SSUN_ApolysisTextBox As TextBox
    Friend WithEvents SSUN_Special_BlessingsTextBox As TextBox
    Friend WithEvents SSnIndexTextBox As TextBox
    Friend WithEvents SSnReading1TextBox As TextBox
    Friend WithEvents SSnReading2TextBox As TextBox
    Friend WithEvents SSnReading3TextBox As TextBox
    Friend WithEvents SSnReading4TextBox As TextBox
    Friend WithEvents SSnReading5TextBox As TextBox
    Friend WithEvents SSnReading6TextBox As TextBox
    Friend WithEvents SSnReading7TextBox As TextBox
    Friend WithEvents SSnReading8TextBox As TextBox
    Friend WithEvents SSnReading9TextBox As TextBox
    Friend WithEvents Typiconc_QualeNorDataSet As typiconc_QualeNorDataSet
    Friend WithEvents SSnReadingsBindingSource As BindingSource
    Friend WithEvents SSnReadingsTableAdapter As typiconc_QualeNorDataSetTableAdapters.SSnReadingsTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents SpecialSunBindingSource As BindingSource
    Friend WithEvents SpecialSunTableAdapter As typiconc_QualeNorDataSetTableAdapters.SpecialSunTableAdapter
    Friend WithEvents DetailedSSunBindingSource As BindingSource
    Friend WithEvents DetailedSSunTableAdapter As typiconc_QualeNorDataSetTableAdapters.DetailedSSunTableAdapter
    Friend WithEvents TableAdapterManager As typiconc_QualeNorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DSS_IndexTextBox As TextBox
    Friend WithEvents DSS_AntiphonsTextBox As TextBox
    Friend WithEvents DSS_IsozikonTextBox As TextBox
    Friend WithEvents DSS_Troparion1TextBox As TextBox
    Friend WithEvents DSS_Troparion2TextBox As TextBox
    Friend WithEvents DSS_Troparion3TextBox As TextBox
    Friend WithEvents DSS_Kondakion1TextBox As TextBox
    Friend WithEvents DSS_Kondakion2TextBox As TextBox
    Friend WithEvents DSS_TrisagionTextBox As TextBox
    Friend WithEvents DSS_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DSS_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DSS_HirmosTextBox As TextBox
    Friend WithEvents DSS_KinonikonTextBox As TextBox
    Friend WithEvents DSS_ApolysisTextBox As TextBox
    Friend WithEvents DSS_Field1TextBox As TextBox
    Friend WithEvents DSS_Field2TextBox As TextBox
    Friend WithEvents DSS_Field3TextBox As TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BASIC_SSAT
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
        Dim SSAT_IndexLabel As System.Windows.Forms.Label
        Dim SSAT_ReferenceLabel As System.Windows.Forms.Label
        Dim SSAT_FeastLabel As System.Windows.Forms.Label
        Dim SSAT_ClassLabel As System.Windows.Forms.Label
        Dim SSAT_Orthros_GospelLabel As System.Windows.Forms.Label
        Dim SSAT_Liturgy_TypeLabel As System.Windows.Forms.Label
        Dim SSAT_AntiphonsLabel As System.Windows.Forms.Label
        Dim SSAT_IsozikonLabel As System.Windows.Forms.Label
        Dim SSAT_Troparion1Label As System.Windows.Forms.Label
        Dim SSAT_Troparion2Label As System.Windows.Forms.Label
        Dim SSAT_Troparion3Label As System.Windows.Forms.Label
        Dim SSAT_Kondakion1Label As System.Windows.Forms.Label
        Dim SSAT_Kondakion2Label As System.Windows.Forms.Label
        Dim SSAT_TrisagionLabel As System.Windows.Forms.Label
        Dim SSAT_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim SSAT_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim SSAT_HirmosLabel As System.Windows.Forms.Label
        Dim SSAT_KinonikonLabel As System.Windows.Forms.Label
        Dim SSAT_Post_CommunionLabel As System.Windows.Forms.Label
        Dim SSAT_ApolysisLabel As System.Windows.Forms.Label
        Dim SSAT_Special_BlessingsLabel As System.Windows.Forms.Label
        Dim SStIndexLabel As System.Windows.Forms.Label
        Dim SStReading1Label As System.Windows.Forms.Label
        Dim SStReading2Label As System.Windows.Forms.Label
        Dim SStReading3Label As System.Windows.Forms.Label
        Dim SStReading4Label As System.Windows.Forms.Label
        Dim SStReading5Label As System.Windows.Forms.Label
        Dim SStReading6Label As System.Windows.Forms.Label
        Dim SStReading7Label As System.Windows.Forms.Label
        Dim SStReading8Label As System.Windows.Forms.Label
        Dim SStReading9Label As System.Windows.Forms.Label
        Dim DSt_IndexLabel As System.Windows.Forms.Label
        Dim DSt_AntiphonsLabel As System.Windows.Forms.Label
        Dim DSt_IsozikonLabel As System.Windows.Forms.Label
        Dim DSt_Troparion1Label As System.Windows.Forms.Label
        Dim DSt_Troparion2Label As System.Windows.Forms.Label
        Dim DSt_Troparion3Label As System.Windows.Forms.Label
        Dim DSt_Kondakion1Label As System.Windows.Forms.Label
        Dim DSt_Kondakion2Label As System.Windows.Forms.Label
        Dim DSt_TrisagionLabel As System.Windows.Forms.Label
        Dim DSt_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim DSt_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim DSt_HirmosLabel As System.Windows.Forms.Label
        Dim DSt_KinonikonLabel As System.Windows.Forms.Label
        Dim DSt_ApolysisLabel As System.Windows.Forms.Label
        Dim DSt_Field1Label As System.Windows.Forms.Label
        Dim DSt_Field2Label As System.Windows.Forms.Label
        Dim DSt_Field3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BASIC_SSAT))
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SpecialSaturdayBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SpecialSaturdayBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SpecialSaturdayDataGridView = New System.Windows.Forms.DataGridView()
        Me.SSAT_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.SStIndexTextBox = New System.Windows.Forms.TextBox()
        Me.SStReading1TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading2TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading3TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading4TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading5TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading6TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading7TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading8TextBox = New System.Windows.Forms.TextBox()
        Me.SStReading9TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.SStReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SStReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SStReadingsTableAdapter()
        Me.DetailedSSatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSatTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter()
        Me.SpecialSaturdayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecialSaturdayTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SpecialSaturdayTableAdapter()
        SSAT_IndexLabel = New System.Windows.Forms.Label()
        SSAT_ReferenceLabel = New System.Windows.Forms.Label()
        SSAT_FeastLabel = New System.Windows.Forms.Label()
        SSAT_ClassLabel = New System.Windows.Forms.Label()
        SSAT_Orthros_GospelLabel = New System.Windows.Forms.Label()
        SSAT_Liturgy_TypeLabel = New System.Windows.Forms.Label()
        SSAT_AntiphonsLabel = New System.Windows.Forms.Label()
        SSAT_IsozikonLabel = New System.Windows.Forms.Label()
        SSAT_Troparion1Label = New System.Windows.Forms.Label()
        SSAT_Troparion2Label = New System.Windows.Forms.Label()
        SSAT_Troparion3Label = New System.Windows.Forms.Label()
        SSAT_Kondakion1Label = New System.Windows.Forms.Label()
        SSAT_Kondakion2Label = New System.Windows.Forms.Label()
        SSAT_TrisagionLabel = New System.Windows.Forms.Label()
        SSAT_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        SSAT_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        SSAT_HirmosLabel = New System.Windows.Forms.Label()
        SSAT_KinonikonLabel = New System.Windows.Forms.Label()
        SSAT_Post_CommunionLabel = New System.Windows.Forms.Label()
        SSAT_ApolysisLabel = New System.Windows.Forms.Label()
        SSAT_Special_BlessingsLabel = New System.Windows.Forms.Label()
        SStIndexLabel = New System.Windows.Forms.Label()
        SStReading1Label = New System.Windows.Forms.Label()
        SStReading2Label = New System.Windows.Forms.Label()
        SStReading3Label = New System.Windows.Forms.Label()
        SStReading4Label = New System.Windows.Forms.Label()
        SStReading5Label = New System.Windows.Forms.Label()
        SStReading6Label = New System.Windows.Forms.Label()
        SStReading7Label = New System.Windows.Forms.Label()
        SStReading8Label = New System.Windows.Forms.Label()
        SStReading9Label = New System.Windows.Forms.Label()
        DSt_IndexLabel = New System.Windows.Forms.Label()
        DSt_AntiphonsLabel = New System.Windows.Forms.Label()
        DSt_IsozikonLabel = New System.Windows.Forms.Label()
        DSt_Troparion1Label = New System.Windows.Forms.Label()
        DSt_Troparion2Label = New System.Windows.Forms.Label()
        DSt_Troparion3Label = New System.Windows.Forms.Label()
        DSt_Kondakion1Label = New System.Windows.Forms.Label()
        DSt_Kondakion2Label = New System.Windows.Forms.Label()
        DSt_TrisagionLabel = New System.Windows.Forms.Label()
        DSt_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        DSt_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        DSt_HirmosLabel = New System.Windows.Forms.Label()
        DSt_KinonikonLabel = New System.Windows.Forms.Label()
        DSt_ApolysisLabel = New System.Windows.Forms.Label()
        DSt_Field1Label = New System.Windows.Forms.Label()
        DSt_Field2Label = New System.Windows.Forms.Label()
        DSt_Field3Label = New System.Windows.Forms.Label()
        CType(Me.SpecialSaturdayBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpecialSaturdayBindingNavigator.SuspendLayout()
        CType(Me.SpecialSaturdayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SStReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialSaturdayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSAT_IndexLabel
        '
        SSAT_IndexLabel.AutoSize = True
        SSAT_IndexLabel.Location = New System.Drawing.Point(113, 255)
        SSAT_IndexLabel.Name = "SSAT_IndexLabel"
        SSAT_IndexLabel.Size = New System.Drawing.Size(82, 16)
        SSAT_IndexLabel.TabIndex = 2
        SSAT_IndexLabel.Text = "SSAT-Index:"
        '
        'SSAT_ReferenceLabel
        '
        SSAT_ReferenceLabel.AutoSize = True
        SSAT_ReferenceLabel.Location = New System.Drawing.Point(80, 277)
        SSAT_ReferenceLabel.Name = "SSAT_ReferenceLabel"
        SSAT_ReferenceLabel.Size = New System.Drawing.Size(113, 16)
        SSAT_ReferenceLabel.TabIndex = 4
        SSAT_ReferenceLabel.Text = "SSAT-Reference:"
        '
        'SSAT_FeastLabel
        '
        SSAT_FeastLabel.AutoSize = True
        SSAT_FeastLabel.Location = New System.Drawing.Point(111, 299)
        SSAT_FeastLabel.Name = "SSAT_FeastLabel"
        SSAT_FeastLabel.Size = New System.Drawing.Size(84, 16)
        SSAT_FeastLabel.TabIndex = 6
        SSAT_FeastLabel.Text = "SSAT-Feast:"
        '
        'SSAT_ClassLabel
        '
        SSAT_ClassLabel.AutoSize = True
        SSAT_ClassLabel.Location = New System.Drawing.Point(112, 321)
        SSAT_ClassLabel.Name = "SSAT_ClassLabel"
        SSAT_ClassLabel.Size = New System.Drawing.Size(84, 16)
        SSAT_ClassLabel.TabIndex = 8
        SSAT_ClassLabel.Text = "SSAT-Class:"
        '
        'SSAT_Orthros_GospelLabel
        '
        SSAT_Orthros_GospelLabel.AutoSize = True
        SSAT_Orthros_GospelLabel.Location = New System.Drawing.Point(49, 343)
        SSAT_Orthros_GospelLabel.Name = "SSAT_Orthros_GospelLabel"
        SSAT_Orthros_GospelLabel.Size = New System.Drawing.Size(140, 16)
        SSAT_Orthros_GospelLabel.TabIndex = 10
        SSAT_Orthros_GospelLabel.Text = "SSAT-Orthros Gospel:"
        '
        'SSAT_Liturgy_TypeLabel
        '
        SSAT_Liturgy_TypeLabel.AutoSize = True
        SSAT_Liturgy_TypeLabel.Location = New System.Drawing.Point(67, 365)
        SSAT_Liturgy_TypeLabel.Name = "SSAT_Liturgy_TypeLabel"
        SSAT_Liturgy_TypeLabel.Size = New System.Drawing.Size(124, 16)
        SSAT_Liturgy_TypeLabel.TabIndex = 12
        SSAT_Liturgy_TypeLabel.Text = "SSAT-Liturgy Type:"
        '
        'SSAT_AntiphonsLabel
        '
        SSAT_AntiphonsLabel.AutoSize = True
        SSAT_AntiphonsLabel.Location = New System.Drawing.Point(83, 387)
        SSAT_AntiphonsLabel.Name = "SSAT_AntiphonsLabel"
        SSAT_AntiphonsLabel.Size = New System.Drawing.Size(109, 16)
        SSAT_AntiphonsLabel.TabIndex = 14
        SSAT_AntiphonsLabel.Text = "SSAT-Antiphons:"
        '
        'SSAT_IsozikonLabel
        '
        SSAT_IsozikonLabel.AutoSize = True
        SSAT_IsozikonLabel.Location = New System.Drawing.Point(95, 409)
        SSAT_IsozikonLabel.Name = "SSAT_IsozikonLabel"
        SSAT_IsozikonLabel.Size = New System.Drawing.Size(99, 16)
        SSAT_IsozikonLabel.TabIndex = 16
        SSAT_IsozikonLabel.Text = "SSAT-Isozikon:"
        '
        'SSAT_Troparion1Label
        '
        SSAT_Troparion1Label.AutoSize = True
        SSAT_Troparion1Label.Location = New System.Drawing.Point(76, 431)
        SSAT_Troparion1Label.Name = "SSAT_Troparion1Label"
        SSAT_Troparion1Label.Size = New System.Drawing.Size(116, 16)
        SSAT_Troparion1Label.TabIndex = 18
        SSAT_Troparion1Label.Text = "SSAT-Troparion1:"
        '
        'SSAT_Troparion2Label
        '
        SSAT_Troparion2Label.AutoSize = True
        SSAT_Troparion2Label.Location = New System.Drawing.Point(76, 453)
        SSAT_Troparion2Label.Name = "SSAT_Troparion2Label"
        SSAT_Troparion2Label.Size = New System.Drawing.Size(116, 16)
        SSAT_Troparion2Label.TabIndex = 20
        SSAT_Troparion2Label.Text = "SSAT-Troparion2:"
        '
        'SSAT_Troparion3Label
        '
        SSAT_Troparion3Label.AutoSize = True
        SSAT_Troparion3Label.Location = New System.Drawing.Point(76, 475)
        SSAT_Troparion3Label.Name = "SSAT_Troparion3Label"
        SSAT_Troparion3Label.Size = New System.Drawing.Size(116, 16)
        SSAT_Troparion3Label.TabIndex = 22
        SSAT_Troparion3Label.Text = "SSAT-Troparion3:"
        '
        'SSAT_Kondakion1Label
        '
        SSAT_Kondakion1Label.AutoSize = True
        SSAT_Kondakion1Label.Location = New System.Drawing.Point(71, 497)
        SSAT_Kondakion1Label.Name = "SSAT_Kondakion1Label"
        SSAT_Kondakion1Label.Size = New System.Drawing.Size(121, 16)
        SSAT_Kondakion1Label.TabIndex = 24
        SSAT_Kondakion1Label.Text = "SSAT-Kondakion1:"
        '
        'SSAT_Kondakion2Label
        '
        SSAT_Kondakion2Label.AutoSize = True
        SSAT_Kondakion2Label.Location = New System.Drawing.Point(71, 519)
        SSAT_Kondakion2Label.Name = "SSAT_Kondakion2Label"
        SSAT_Kondakion2Label.Size = New System.Drawing.Size(121, 16)
        SSAT_Kondakion2Label.TabIndex = 26
        SSAT_Kondakion2Label.Text = "SSAT-Kondakion2:"
        '
        'SSAT_TrisagionLabel
        '
        SSAT_TrisagionLabel.AutoSize = True
        SSAT_TrisagionLabel.Location = New System.Drawing.Point(87, 541)
        SSAT_TrisagionLabel.Name = "SSAT_TrisagionLabel"
        SSAT_TrisagionLabel.Size = New System.Drawing.Size(107, 16)
        SSAT_TrisagionLabel.TabIndex = 28
        SSAT_TrisagionLabel.Text = "SSAT-Trisagion:"
        '
        'SSAT_Liturgy_EpistleLabel
        '
        SSAT_Liturgy_EpistleLabel.AutoSize = True
        SSAT_Liturgy_EpistleLabel.Location = New System.Drawing.Point(57, 563)
        SSAT_Liturgy_EpistleLabel.Name = "SSAT_Liturgy_EpistleLabel"
        SSAT_Liturgy_EpistleLabel.Size = New System.Drawing.Size(133, 16)
        SSAT_Liturgy_EpistleLabel.TabIndex = 30
        SSAT_Liturgy_EpistleLabel.Text = "SSAT-Liturgy Epistle:"
        '
        'SSAT_Liturgy_GospelLabel
        '
        SSAT_Liturgy_GospelLabel.AutoSize = True
        SSAT_Liturgy_GospelLabel.Location = New System.Drawing.Point(54, 585)
        SSAT_Liturgy_GospelLabel.Name = "SSAT_Liturgy_GospelLabel"
        SSAT_Liturgy_GospelLabel.Size = New System.Drawing.Size(136, 16)
        SSAT_Liturgy_GospelLabel.TabIndex = 32
        SSAT_Liturgy_GospelLabel.Text = "SSAT-Liturgy Gospel:"
        '
        'SSAT_HirmosLabel
        '
        SSAT_HirmosLabel.AutoSize = True
        SSAT_HirmosLabel.Location = New System.Drawing.Point(102, 607)
        SSAT_HirmosLabel.Name = "SSAT_HirmosLabel"
        SSAT_HirmosLabel.Size = New System.Drawing.Size(93, 16)
        SSAT_HirmosLabel.TabIndex = 34
        SSAT_HirmosLabel.Text = "SSAT-Hirmos:"
        '
        'SSAT_KinonikonLabel
        '
        SSAT_KinonikonLabel.AutoSize = True
        SSAT_KinonikonLabel.Location = New System.Drawing.Point(84, 629)
        SSAT_KinonikonLabel.Name = "SSAT_KinonikonLabel"
        SSAT_KinonikonLabel.Size = New System.Drawing.Size(108, 16)
        SSAT_KinonikonLabel.TabIndex = 36
        SSAT_KinonikonLabel.Text = "SSAT-Kinonikon:"
        '
        'SSAT_Post_CommunionLabel
        '
        SSAT_Post_CommunionLabel.AutoSize = True
        SSAT_Post_CommunionLabel.Location = New System.Drawing.Point(40, 651)
        SSAT_Post_CommunionLabel.Name = "SSAT_Post_CommunionLabel"
        SSAT_Post_CommunionLabel.Size = New System.Drawing.Size(151, 16)
        SSAT_Post_CommunionLabel.TabIndex = 38
        SSAT_Post_CommunionLabel.Text = "SSAT-Post Communion:"
        '
        'SSAT_ApolysisLabel
        '
        SSAT_ApolysisLabel.AutoSize = True
        SSAT_ApolysisLabel.Location = New System.Drawing.Point(94, 673)
        SSAT_ApolysisLabel.Name = "SSAT_ApolysisLabel"
        SSAT_ApolysisLabel.Size = New System.Drawing.Size(102, 16)
        SSAT_ApolysisLabel.TabIndex = 40
        SSAT_ApolysisLabel.Text = "SSAT-Apolysis:"
        '
        'SSAT_Special_BlessingsLabel
        '
        SSAT_Special_BlessingsLabel.AutoSize = True
        SSAT_Special_BlessingsLabel.Location = New System.Drawing.Point(36, 695)
        SSAT_Special_BlessingsLabel.Name = "SSAT_Special_BlessingsLabel"
        SSAT_Special_BlessingsLabel.Size = New System.Drawing.Size(158, 16)
        SSAT_Special_BlessingsLabel.TabIndex = 42
        SSAT_Special_BlessingsLabel.Text = "SSAT-Special Blessings:"
        '
        'SStIndexLabel
        '
        SStIndexLabel.AutoSize = True
        SStIndexLabel.Location = New System.Drawing.Point(798, 46)
        SStIndexLabel.Name = "SStIndexLabel"
        SStIndexLabel.Size = New System.Drawing.Size(66, 16)
        SStIndexLabel.TabIndex = 44
        SStIndexLabel.Text = "SSt Index:"
        '
        'SStReading1Label
        '
        SStReading1Label.AutoSize = True
        SStReading1Label.Location = New System.Drawing.Point(798, 68)
        SStReading1Label.Name = "SStReading1Label"
        SStReading1Label.Size = New System.Drawing.Size(93, 16)
        SStReading1Label.TabIndex = 46
        SStReading1Label.Text = "SSt Reading1:"
        '
        'SStReading2Label
        '
        SStReading2Label.AutoSize = True
        SStReading2Label.Location = New System.Drawing.Point(798, 90)
        SStReading2Label.Name = "SStReading2Label"
        SStReading2Label.Size = New System.Drawing.Size(93, 16)
        SStReading2Label.TabIndex = 48
        SStReading2Label.Text = "SSt Reading2:"
        '
        'SStReading3Label
        '
        SStReading3Label.AutoSize = True
        SStReading3Label.Location = New System.Drawing.Point(798, 112)
        SStReading3Label.Name = "SStReading3Label"
        SStReading3Label.Size = New System.Drawing.Size(93, 16)
        SStReading3Label.TabIndex = 50
        SStReading3Label.Text = "SSt Reading3:"
        '
        'SStReading4Label
        '
        SStReading4Label.AutoSize = True
        SStReading4Label.Location = New System.Drawing.Point(798, 134)
        SStReading4Label.Name = "SStReading4Label"
        SStReading4Label.Size = New System.Drawing.Size(93, 16)
        SStReading4Label.TabIndex = 52
        SStReading4Label.Text = "SSt Reading4:"
        '
        'SStReading5Label
        '
        SStReading5Label.AutoSize = True
        SStReading5Label.Location = New System.Drawing.Point(798, 156)
        SStReading5Label.Name = "SStReading5Label"
        SStReading5Label.Size = New System.Drawing.Size(93, 16)
        SStReading5Label.TabIndex = 54
        SStReading5Label.Text = "SSt Reading5:"
        '
        'SStReading6Label
        '
        SStReading6Label.AutoSize = True
        SStReading6Label.Location = New System.Drawing.Point(798, 178)
        SStReading6Label.Name = "SStReading6Label"
        SStReading6Label.Size = New System.Drawing.Size(93, 16)
        SStReading6Label.TabIndex = 56
        SStReading6Label.Text = "SSt Reading6:"
        '
        'SStReading7Label
        '
        SStReading7Label.AutoSize = True
        SStReading7Label.Location = New System.Drawing.Point(798, 200)
        SStReading7Label.Name = "SStReading7Label"
        SStReading7Label.Size = New System.Drawing.Size(93, 16)
        SStReading7Label.TabIndex = 58
        SStReading7Label.Text = "SSt Reading7:"
        '
        'SStReading8Label
        '
        SStReading8Label.AutoSize = True
        SStReading8Label.Location = New System.Drawing.Point(798, 222)
        SStReading8Label.Name = "SStReading8Label"
        SStReading8Label.Size = New System.Drawing.Size(93, 16)
        SStReading8Label.TabIndex = 60
        SStReading8Label.Text = "SSt Reading8:"
        '
        'SStReading9Label
        '
        SStReading9Label.AutoSize = True
        SStReading9Label.Location = New System.Drawing.Point(798, 244)
        SStReading9Label.Name = "SStReading9Label"
        SStReading9Label.Size = New System.Drawing.Size(93, 16)
        SStReading9Label.TabIndex = 62
        SStReading9Label.Text = "SSt Reading9:"
        '
        'DSt_IndexLabel
        '
        DSt_IndexLabel.AutoSize = True
        DSt_IndexLabel.Location = New System.Drawing.Point(509, 255)
        DSt_IndexLabel.Name = "DSt_IndexLabel"
        DSt_IndexLabel.Size = New System.Drawing.Size(69, 16)
        DSt_IndexLabel.TabIndex = 64
        DSt_IndexLabel.Text = "d St-Index:"
        '
        'DSt_AntiphonsLabel
        '
        DSt_AntiphonsLabel.AutoSize = True
        DSt_AntiphonsLabel.Location = New System.Drawing.Point(479, 387)
        DSt_AntiphonsLabel.Name = "DSt_AntiphonsLabel"
        DSt_AntiphonsLabel.Size = New System.Drawing.Size(96, 16)
        DSt_AntiphonsLabel.TabIndex = 66
        DSt_AntiphonsLabel.Text = "d St-Antiphons:"
        '
        'DSt_IsozikonLabel
        '
        DSt_IsozikonLabel.AutoSize = True
        DSt_IsozikonLabel.Location = New System.Drawing.Point(491, 409)
        DSt_IsozikonLabel.Name = "DSt_IsozikonLabel"
        DSt_IsozikonLabel.Size = New System.Drawing.Size(86, 16)
        DSt_IsozikonLabel.TabIndex = 68
        DSt_IsozikonLabel.Text = "d St-Isozikon:"
        '
        'DSt_Troparion1Label
        '
        DSt_Troparion1Label.AutoSize = True
        DSt_Troparion1Label.Location = New System.Drawing.Point(472, 431)
        DSt_Troparion1Label.Name = "DSt_Troparion1Label"
        DSt_Troparion1Label.Size = New System.Drawing.Size(103, 16)
        DSt_Troparion1Label.TabIndex = 70
        DSt_Troparion1Label.Text = "d St-Troparion1:"
        '
        'DSt_Troparion2Label
        '
        DSt_Troparion2Label.AutoSize = True
        DSt_Troparion2Label.Location = New System.Drawing.Point(472, 453)
        DSt_Troparion2Label.Name = "DSt_Troparion2Label"
        DSt_Troparion2Label.Size = New System.Drawing.Size(103, 16)
        DSt_Troparion2Label.TabIndex = 72
        DSt_Troparion2Label.Text = "d St-Troparion2:"
        '
        'DSt_Troparion3Label
        '
        DSt_Troparion3Label.AutoSize = True
        DSt_Troparion3Label.Location = New System.Drawing.Point(472, 475)
        DSt_Troparion3Label.Name = "DSt_Troparion3Label"
        DSt_Troparion3Label.Size = New System.Drawing.Size(103, 16)
        DSt_Troparion3Label.TabIndex = 74
        DSt_Troparion3Label.Text = "d St-Troparion3:"
        '
        'DSt_Kondakion1Label
        '
        DSt_Kondakion1Label.AutoSize = True
        DSt_Kondakion1Label.Location = New System.Drawing.Point(467, 497)
        DSt_Kondakion1Label.Name = "DSt_Kondakion1Label"
        DSt_Kondakion1Label.Size = New System.Drawing.Size(108, 16)
        DSt_Kondakion1Label.TabIndex = 76
        DSt_Kondakion1Label.Text = "d St-Kondakion1:"
        '
        'DSt_Kondakion2Label
        '
        DSt_Kondakion2Label.AutoSize = True
        DSt_Kondakion2Label.Location = New System.Drawing.Point(467, 519)
        DSt_Kondakion2Label.Name = "DSt_Kondakion2Label"
        DSt_Kondakion2Label.Size = New System.Drawing.Size(108, 16)
        DSt_Kondakion2Label.TabIndex = 78
        DSt_Kondakion2Label.Text = "d St-Kondakion2:"
        '
        'DSt_TrisagionLabel
        '
        DSt_TrisagionLabel.AutoSize = True
        DSt_TrisagionLabel.Location = New System.Drawing.Point(483, 541)
        DSt_TrisagionLabel.Name = "DSt_TrisagionLabel"
        DSt_TrisagionLabel.Size = New System.Drawing.Size(94, 16)
        DSt_TrisagionLabel.TabIndex = 80
        DSt_TrisagionLabel.Text = "d St-Trisagion:"
        '
        'DSt_Liturgy_EpistleLabel
        '
        DSt_Liturgy_EpistleLabel.AutoSize = True
        DSt_Liturgy_EpistleLabel.Location = New System.Drawing.Point(453, 563)
        DSt_Liturgy_EpistleLabel.Name = "DSt_Liturgy_EpistleLabel"
        DSt_Liturgy_EpistleLabel.Size = New System.Drawing.Size(120, 16)
        DSt_Liturgy_EpistleLabel.TabIndex = 82
        DSt_Liturgy_EpistleLabel.Text = "d St-Liturgy Epistle:"
        '
        'DSt_Liturgy_GospelLabel
        '
        DSt_Liturgy_GospelLabel.AutoSize = True
        DSt_Liturgy_GospelLabel.Location = New System.Drawing.Point(450, 585)
        DSt_Liturgy_GospelLabel.Name = "DSt_Liturgy_GospelLabel"
        DSt_Liturgy_GospelLabel.Size = New System.Drawing.Size(123, 16)
        DSt_Liturgy_GospelLabel.TabIndex = 84
        DSt_Liturgy_GospelLabel.Text = "d St-Liturgy Gospel:"
        '
        'DSt_HirmosLabel
        '
        DSt_HirmosLabel.AutoSize = True
        DSt_HirmosLabel.Location = New System.Drawing.Point(498, 607)
        DSt_HirmosLabel.Name = "DSt_HirmosLabel"
        DSt_HirmosLabel.Size = New System.Drawing.Size(80, 16)
        DSt_HirmosLabel.TabIndex = 86
        DSt_HirmosLabel.Text = "d St-Hirmos:"
        '
        'DSt_KinonikonLabel
        '
        DSt_KinonikonLabel.AutoSize = True
        DSt_KinonikonLabel.Location = New System.Drawing.Point(480, 629)
        DSt_KinonikonLabel.Name = "DSt_KinonikonLabel"
        DSt_KinonikonLabel.Size = New System.Drawing.Size(95, 16)
        DSt_KinonikonLabel.TabIndex = 88
        DSt_KinonikonLabel.Text = "d St-Kinonikon:"
        '
        'DSt_ApolysisLabel
        '
        DSt_ApolysisLabel.AutoSize = True
        DSt_ApolysisLabel.Location = New System.Drawing.Point(490, 673)
        DSt_ApolysisLabel.Name = "DSt_ApolysisLabel"
        DSt_ApolysisLabel.Size = New System.Drawing.Size(89, 16)
        DSt_ApolysisLabel.TabIndex = 90
        DSt_ApolysisLabel.Text = "d St-Apolysis:"
        '
        'DSt_Field1Label
        '
        DSt_Field1Label.AutoSize = True
        DSt_Field1Label.Location = New System.Drawing.Point(872, 299)
        DSt_Field1Label.Name = "DSt_Field1Label"
        DSt_Field1Label.Size = New System.Drawing.Size(74, 16)
        DSt_Field1Label.TabIndex = 92
        DSt_Field1Label.Text = "d St-Field1:"
        '
        'DSt_Field2Label
        '
        DSt_Field2Label.AutoSize = True
        DSt_Field2Label.Location = New System.Drawing.Point(872, 321)
        DSt_Field2Label.Name = "DSt_Field2Label"
        DSt_Field2Label.Size = New System.Drawing.Size(74, 16)
        DSt_Field2Label.TabIndex = 94
        DSt_Field2Label.Text = "d St-Field2:"
        '
        'DSt_Field3Label
        '
        DSt_Field3Label.AutoSize = True
        DSt_Field3Label.Location = New System.Drawing.Point(872, 343)
        DSt_Field3Label.Name = "DSt_Field3Label"
        DSt_Field3Label.Size = New System.Drawing.Size(74, 16)
        DSt_Field3Label.TabIndex = 96
        DSt_Field3Label.Text = "d St-Field3:"
        '
        'SpecialSaturdayBindingNavigator
        '
        Me.SpecialSaturdayBindingNavigator.AddNewItem = Nothing
        Me.SpecialSaturdayBindingNavigator.BindingSource = Me.SpecialSaturdayBindingSource
        Me.SpecialSaturdayBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SpecialSaturdayBindingNavigator.DeleteItem = Nothing
        Me.SpecialSaturdayBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.SpecialSaturdayBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.SpecialSaturdayBindingNavigatorSaveItem})
        Me.SpecialSaturdayBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SpecialSaturdayBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SpecialSaturdayBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SpecialSaturdayBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SpecialSaturdayBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SpecialSaturdayBindingNavigator.Name = "SpecialSaturdayBindingNavigator"
        Me.SpecialSaturdayBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SpecialSaturdayBindingNavigator.Size = New System.Drawing.Size(1328, 27)
        Me.SpecialSaturdayBindingNavigator.TabIndex = 0
        Me.SpecialSaturdayBindingNavigator.Text = "BindingNavigator1"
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
        'SpecialSaturdayBindingNavigatorSaveItem
        '
        Me.SpecialSaturdayBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SpecialSaturdayBindingNavigatorSaveItem.Image = CType(resources.GetObject("SpecialSaturdayBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SpecialSaturdayBindingNavigatorSaveItem.Name = "SpecialSaturdayBindingNavigatorSaveItem"
        Me.SpecialSaturdayBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.SpecialSaturdayBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SpecialSaturdayDataGridView
        '
        Me.SpecialSaturdayDataGridView.AllowUserToAddRows = False
        Me.SpecialSaturdayDataGridView.AllowUserToDeleteRows = False
        Me.SpecialSaturdayDataGridView.AllowUserToResizeColumns = False
        Me.SpecialSaturdayDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Info
        Me.SpecialSaturdayDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.SpecialSaturdayDataGridView.AutoGenerateColumns = False
        Me.SpecialSaturdayDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SpecialSaturdayDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SpecialSaturdayDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.SpecialSaturdayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SpecialSaturdayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.SpecialSaturdayDataGridView.DataSource = Me.SpecialSaturdayBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SpecialSaturdayDataGridView.DefaultCellStyle = DataGridViewCellStyle23
        Me.SpecialSaturdayDataGridView.Location = New System.Drawing.Point(25, 43)
        Me.SpecialSaturdayDataGridView.Name = "SpecialSaturdayDataGridView"
        Me.SpecialSaturdayDataGridView.RowHeadersVisible = False
        Me.SpecialSaturdayDataGridView.RowHeadersWidth = 51
        Me.SpecialSaturdayDataGridView.RowTemplate.Height = 24
        Me.SpecialSaturdayDataGridView.Size = New System.Drawing.Size(710, 190)
        Me.SpecialSaturdayDataGridView.TabIndex = 1
        '
        'SSAT_IndexTextBox
        '
        Me.SSAT_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_IndexTextBox.Location = New System.Drawing.Point(208, 252)
        Me.SSAT_IndexTextBox.Name = "SSAT_IndexTextBox"
        Me.SSAT_IndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSAT_IndexTextBox.TabIndex = 3
        Me.SSAT_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSAT_ReferenceTextBox
        '
        Me.SSAT_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_ReferenceTextBox.Location = New System.Drawing.Point(208, 274)
        Me.SSAT_ReferenceTextBox.Name = "SSAT_ReferenceTextBox"
        Me.SSAT_ReferenceTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSAT_ReferenceTextBox.TabIndex = 5
        Me.SSAT_ReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSAT_FeastTextBox
        '
        Me.SSAT_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_FeastTextBox.Location = New System.Drawing.Point(208, 296)
        Me.SSAT_FeastTextBox.Name = "SSAT_FeastTextBox"
        Me.SSAT_FeastTextBox.Size = New System.Drawing.Size(635, 22)
        Me.SSAT_FeastTextBox.TabIndex = 7
        '
        'SSAT_ClassTextBox
        '
        Me.SSAT_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_ClassTextBox.Location = New System.Drawing.Point(208, 318)
        Me.SSAT_ClassTextBox.Name = "SSAT_ClassTextBox"
        Me.SSAT_ClassTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSAT_ClassTextBox.TabIndex = 9
        Me.SSAT_ClassTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSAT_Orthros_GospelTextBox
        '
        Me.SSAT_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Orthros_GospelTextBox.Location = New System.Drawing.Point(208, 340)
        Me.SSAT_Orthros_GospelTextBox.Name = "SSAT_Orthros_GospelTextBox"
        Me.SSAT_Orthros_GospelTextBox.Size = New System.Drawing.Size(50, 22)
        Me.SSAT_Orthros_GospelTextBox.TabIndex = 11
        Me.SSAT_Orthros_GospelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SSAT_Liturgy_TypeTextBox
        '
        Me.SSAT_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Liturgy_TypeTextBox.Location = New System.Drawing.Point(208, 362)
        Me.SSAT_Liturgy_TypeTextBox.Name = "SSAT_Liturgy_TypeTextBox"
        Me.SSAT_Liturgy_TypeTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Liturgy_TypeTextBox.TabIndex = 13
        '
        'SSAT_AntiphonsTextBox
        '
        Me.SSAT_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_AntiphonsTextBox.Location = New System.Drawing.Point(208, 384)
        Me.SSAT_AntiphonsTextBox.Name = "SSAT_AntiphonsTextBox"
        Me.SSAT_AntiphonsTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_AntiphonsTextBox.TabIndex = 15
        '
        'SSAT_IsozikonTextBox
        '
        Me.SSAT_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_IsozikonTextBox.Location = New System.Drawing.Point(208, 406)
        Me.SSAT_IsozikonTextBox.Name = "SSAT_IsozikonTextBox"
        Me.SSAT_IsozikonTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_IsozikonTextBox.TabIndex = 17
        '
        'SSAT_Troparion1TextBox
        '
        Me.SSAT_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Troparion1TextBox.Location = New System.Drawing.Point(208, 428)
        Me.SSAT_Troparion1TextBox.Name = "SSAT_Troparion1TextBox"
        Me.SSAT_Troparion1TextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Troparion1TextBox.TabIndex = 19
        '
        'SSAT_Troparion2TextBox
        '
        Me.SSAT_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Troparion2TextBox.Location = New System.Drawing.Point(208, 450)
        Me.SSAT_Troparion2TextBox.Name = "SSAT_Troparion2TextBox"
        Me.SSAT_Troparion2TextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Troparion2TextBox.TabIndex = 21
        '
        'SSAT_Troparion3TextBox
        '
        Me.SSAT_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Troparion3TextBox.Location = New System.Drawing.Point(208, 472)
        Me.SSAT_Troparion3TextBox.Name = "SSAT_Troparion3TextBox"
        Me.SSAT_Troparion3TextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Troparion3TextBox.TabIndex = 23
        '
        'SSAT_Kondakion1TextBox
        '
        Me.SSAT_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Kondakion1TextBox.Location = New System.Drawing.Point(208, 494)
        Me.SSAT_Kondakion1TextBox.Name = "SSAT_Kondakion1TextBox"
        Me.SSAT_Kondakion1TextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Kondakion1TextBox.TabIndex = 25
        '
        'SSAT_Kondakion2TextBox
        '
        Me.SSAT_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Kondakion2TextBox.Location = New System.Drawing.Point(208, 516)
        Me.SSAT_Kondakion2TextBox.Name = "SSAT_Kondakion2TextBox"
        Me.SSAT_Kondakion2TextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Kondakion2TextBox.TabIndex = 27
        '
        'SSAT_TrisagionTextBox
        '
        Me.SSAT_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_TrisagionTextBox.Location = New System.Drawing.Point(208, 538)
        Me.SSAT_TrisagionTextBox.Name = "SSAT_TrisagionTextBox"
        Me.SSAT_TrisagionTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_TrisagionTextBox.TabIndex = 29
        '
        'SSAT_Liturgy_EpistleTextBox
        '
        Me.SSAT_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(208, 560)
        Me.SSAT_Liturgy_EpistleTextBox.Name = "SSAT_Liturgy_EpistleTextBox"
        Me.SSAT_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Liturgy_EpistleTextBox.TabIndex = 31
        '
        'SSAT_Liturgy_GospelTextBox
        '
        Me.SSAT_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Liturgy_GospelTextBox.Location = New System.Drawing.Point(208, 582)
        Me.SSAT_Liturgy_GospelTextBox.Name = "SSAT_Liturgy_GospelTextBox"
        Me.SSAT_Liturgy_GospelTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Liturgy_GospelTextBox.TabIndex = 33
        '
        'SSAT_HirmosTextBox
        '
        Me.SSAT_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_HirmosTextBox.Location = New System.Drawing.Point(208, 604)
        Me.SSAT_HirmosTextBox.Name = "SSAT_HirmosTextBox"
        Me.SSAT_HirmosTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_HirmosTextBox.TabIndex = 35
        '
        'SSAT_KinonikonTextBox
        '
        Me.SSAT_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_KinonikonTextBox.Location = New System.Drawing.Point(208, 626)
        Me.SSAT_KinonikonTextBox.Name = "SSAT_KinonikonTextBox"
        Me.SSAT_KinonikonTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_KinonikonTextBox.TabIndex = 37
        '
        'SSAT_Post_CommunionTextBox
        '
        Me.SSAT_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Post_CommunionTextBox.Location = New System.Drawing.Point(208, 648)
        Me.SSAT_Post_CommunionTextBox.Name = "SSAT_Post_CommunionTextBox"
        Me.SSAT_Post_CommunionTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Post_CommunionTextBox.TabIndex = 39
        '
        'SSAT_ApolysisTextBox
        '
        Me.SSAT_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_ApolysisTextBox.Location = New System.Drawing.Point(208, 670)
        Me.SSAT_ApolysisTextBox.Name = "SSAT_ApolysisTextBox"
        Me.SSAT_ApolysisTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_ApolysisTextBox.TabIndex = 41
        '
        'SSAT_Special_BlessingsTextBox
        '
        Me.SSAT_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Special_BlessingsTextBox.Location = New System.Drawing.Point(208, 692)
        Me.SSAT_Special_BlessingsTextBox.Name = "SSAT_Special_BlessingsTextBox"
        Me.SSAT_Special_BlessingsTextBox.Size = New System.Drawing.Size(171, 22)
        Me.SSAT_Special_BlessingsTextBox.TabIndex = 43
        '
        'SStIndexTextBox
        '
        Me.SStIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStIndexTextBox.Location = New System.Drawing.Point(903, 43)
        Me.SStIndexTextBox.Name = "SStIndexTextBox"
        Me.SStIndexTextBox.Size = New System.Drawing.Size(49, 22)
        Me.SStIndexTextBox.TabIndex = 45
        Me.SStIndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SStReading1TextBox
        '
        Me.SStReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading1TextBox.Location = New System.Drawing.Point(903, 65)
        Me.SStReading1TextBox.Name = "SStReading1TextBox"
        Me.SStReading1TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading1TextBox.TabIndex = 47
        '
        'SStReading2TextBox
        '
        Me.SStReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading2TextBox.Location = New System.Drawing.Point(903, 87)
        Me.SStReading2TextBox.Name = "SStReading2TextBox"
        Me.SStReading2TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading2TextBox.TabIndex = 49
        '
        'SStReading3TextBox
        '
        Me.SStReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading3TextBox.Location = New System.Drawing.Point(903, 109)
        Me.SStReading3TextBox.Name = "SStReading3TextBox"
        Me.SStReading3TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading3TextBox.TabIndex = 51
        '
        'SStReading4TextBox
        '
        Me.SStReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading4TextBox.Location = New System.Drawing.Point(903, 131)
        Me.SStReading4TextBox.Name = "SStReading4TextBox"
        Me.SStReading4TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading4TextBox.TabIndex = 53
        '
        'SStReading5TextBox
        '
        Me.SStReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading5TextBox.Location = New System.Drawing.Point(903, 153)
        Me.SStReading5TextBox.Name = "SStReading5TextBox"
        Me.SStReading5TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading5TextBox.TabIndex = 55
        '
        'SStReading6TextBox
        '
        Me.SStReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading6TextBox.Location = New System.Drawing.Point(903, 175)
        Me.SStReading6TextBox.Name = "SStReading6TextBox"
        Me.SStReading6TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading6TextBox.TabIndex = 57
        '
        'SStReading7TextBox
        '
        Me.SStReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading7TextBox.Location = New System.Drawing.Point(903, 197)
        Me.SStReading7TextBox.Name = "SStReading7TextBox"
        Me.SStReading7TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading7TextBox.TabIndex = 59
        '
        'SStReading8TextBox
        '
        Me.SStReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading8TextBox.Location = New System.Drawing.Point(903, 219)
        Me.SStReading8TextBox.Name = "SStReading8TextBox"
        Me.SStReading8TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading8TextBox.TabIndex = 61
        '
        'SStReading9TextBox
        '
        Me.SStReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading9TextBox.Location = New System.Drawing.Point(903, 241)
        Me.SStReading9TextBox.Name = "SStReading9TextBox"
        Me.SStReading9TextBox.Size = New System.Drawing.Size(400, 22)
        Me.SStReading9TextBox.TabIndex = 63
        '
        'DSt_IndexTextBox
        '
        Me.DSt_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_IndexTextBox.Location = New System.Drawing.Point(597, 252)
        Me.DSt_IndexTextBox.Name = "DSt_IndexTextBox"
        Me.DSt_IndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.DSt_IndexTextBox.TabIndex = 65
        Me.DSt_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DSt_AntiphonsTextBox
        '
        Me.DSt_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_AntiphonsTextBox.Location = New System.Drawing.Point(597, 384)
        Me.DSt_AntiphonsTextBox.Name = "DSt_AntiphonsTextBox"
        Me.DSt_AntiphonsTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_AntiphonsTextBox.TabIndex = 67
        '
        'DSt_IsozikonTextBox
        '
        Me.DSt_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_IsozikonTextBox.Location = New System.Drawing.Point(597, 406)
        Me.DSt_IsozikonTextBox.Name = "DSt_IsozikonTextBox"
        Me.DSt_IsozikonTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_IsozikonTextBox.TabIndex = 69
        '
        'DSt_Troparion1TextBox
        '
        Me.DSt_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Troparion1TextBox.Location = New System.Drawing.Point(597, 428)
        Me.DSt_Troparion1TextBox.Name = "DSt_Troparion1TextBox"
        Me.DSt_Troparion1TextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Troparion1TextBox.TabIndex = 71
        '
        'DSt_Troparion2TextBox
        '
        Me.DSt_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Troparion2TextBox.Location = New System.Drawing.Point(597, 450)
        Me.DSt_Troparion2TextBox.Name = "DSt_Troparion2TextBox"
        Me.DSt_Troparion2TextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Troparion2TextBox.TabIndex = 73
        '
        'DSt_Troparion3TextBox
        '
        Me.DSt_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Troparion3TextBox.Location = New System.Drawing.Point(597, 472)
        Me.DSt_Troparion3TextBox.Name = "DSt_Troparion3TextBox"
        Me.DSt_Troparion3TextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Troparion3TextBox.TabIndex = 75
        '
        'DSt_Kondakion1TextBox
        '
        Me.DSt_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Kondakion1TextBox.Location = New System.Drawing.Point(597, 494)
        Me.DSt_Kondakion1TextBox.Name = "DSt_Kondakion1TextBox"
        Me.DSt_Kondakion1TextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Kondakion1TextBox.TabIndex = 77
        '
        'DSt_Kondakion2TextBox
        '
        Me.DSt_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Kondakion2TextBox.Location = New System.Drawing.Point(597, 516)
        Me.DSt_Kondakion2TextBox.Name = "DSt_Kondakion2TextBox"
        Me.DSt_Kondakion2TextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Kondakion2TextBox.TabIndex = 79
        '
        'DSt_TrisagionTextBox
        '
        Me.DSt_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_TrisagionTextBox.Location = New System.Drawing.Point(597, 538)
        Me.DSt_TrisagionTextBox.Name = "DSt_TrisagionTextBox"
        Me.DSt_TrisagionTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_TrisagionTextBox.TabIndex = 81
        '
        'DSt_Liturgy_EpistleTextBox
        '
        Me.DSt_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(597, 560)
        Me.DSt_Liturgy_EpistleTextBox.Name = "DSt_Liturgy_EpistleTextBox"
        Me.DSt_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Liturgy_EpistleTextBox.TabIndex = 83
        '
        'DSt_Liturgy_GospelTextBox
        '
        Me.DSt_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Liturgy_GospelTextBox.Location = New System.Drawing.Point(597, 582)
        Me.DSt_Liturgy_GospelTextBox.Name = "DSt_Liturgy_GospelTextBox"
        Me.DSt_Liturgy_GospelTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_Liturgy_GospelTextBox.TabIndex = 85
        '
        'DSt_HirmosTextBox
        '
        Me.DSt_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_HirmosTextBox.Location = New System.Drawing.Point(597, 604)
        Me.DSt_HirmosTextBox.Name = "DSt_HirmosTextBox"
        Me.DSt_HirmosTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_HirmosTextBox.TabIndex = 87
        '
        'DSt_KinonikonTextBox
        '
        Me.DSt_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_KinonikonTextBox.Location = New System.Drawing.Point(597, 626)
        Me.DSt_KinonikonTextBox.Name = "DSt_KinonikonTextBox"
        Me.DSt_KinonikonTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_KinonikonTextBox.TabIndex = 89
        '
        'DSt_ApolysisTextBox
        '
        Me.DSt_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_ApolysisTextBox.Location = New System.Drawing.Point(597, 670)
        Me.DSt_ApolysisTextBox.Name = "DSt_ApolysisTextBox"
        Me.DSt_ApolysisTextBox.Size = New System.Drawing.Size(706, 22)
        Me.DSt_ApolysisTextBox.TabIndex = 91
        '
        'DSt_Field1TextBox
        '
        Me.DSt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Field1TextBox.Location = New System.Drawing.Point(952, 296)
        Me.DSt_Field1TextBox.Name = "DSt_Field1TextBox"
        Me.DSt_Field1TextBox.Size = New System.Drawing.Size(351, 22)
        Me.DSt_Field1TextBox.TabIndex = 93
        '
        'DSt_Field2TextBox
        '
        Me.DSt_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Field2TextBox.Location = New System.Drawing.Point(952, 318)
        Me.DSt_Field2TextBox.Name = "DSt_Field2TextBox"
        Me.DSt_Field2TextBox.Size = New System.Drawing.Size(351, 22)
        Me.DSt_Field2TextBox.TabIndex = 95
        '
        'DSt_Field3TextBox
        '
        Me.DSt_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Field3TextBox.Location = New System.Drawing.Point(952, 340)
        Me.DSt_Field3TextBox.Name = "DSt_Field3TextBox"
        Me.DSt_Field3TextBox.Size = New System.Drawing.Size(351, 22)
        Me.DSt_Field3TextBox.TabIndex = 97
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SSAT-Class"
        Me.DataGridViewTextBoxColumn4.HeaderText = "SSAT-Class"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SSAT-Feast"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SSAT-Feast"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 450
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SSAT-Index"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SSAT-Index"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SStReadingsBindingSource
        '
        Me.SStReadingsBindingSource.DataMember = "SStReadings"
        Me.SStReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SStReadingsTableAdapter
        '
        Me.SStReadingsTableAdapter.ClearBeforeFill = True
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
        'SpecialSaturdayBindingSource
        '
        Me.SpecialSaturdayBindingSource.DataMember = "SpecialSaturday"
        Me.SpecialSaturdayBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SpecialSaturdayTableAdapter
        '
        Me.SpecialSaturdayTableAdapter.ClearBeforeFill = True
        '
        'BASIC_SSAT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1328, 727)
        Me.Controls.Add(DSt_IndexLabel)
        Me.Controls.Add(Me.DSt_IndexTextBox)
        Me.Controls.Add(DSt_AntiphonsLabel)
        Me.Controls.Add(Me.DSt_AntiphonsTextBox)
        Me.Controls.Add(DSt_IsozikonLabel)
        Me.Controls.Add(Me.DSt_IsozikonTextBox)
        Me.Controls.Add(DSt_Troparion1Label)
        Me.Controls.Add(Me.DSt_Troparion1TextBox)
        Me.Controls.Add(DSt_Troparion2Label)
        Me.Controls.Add(Me.DSt_Troparion2TextBox)
        Me.Controls.Add(DSt_Troparion3Label)
        Me.Controls.Add(Me.DSt_Troparion3TextBox)
        Me.Controls.Add(DSt_Kondakion1Label)
        Me.Controls.Add(Me.DSt_Kondakion1TextBox)
        Me.Controls.Add(DSt_Kondakion2Label)
        Me.Controls.Add(Me.DSt_Kondakion2TextBox)
        Me.Controls.Add(DSt_TrisagionLabel)
        Me.Controls.Add(Me.DSt_TrisagionTextBox)
        Me.Controls.Add(DSt_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.DSt_Liturgy_EpistleTextBox)
        Me.Controls.Add(DSt_Liturgy_GospelLabel)
        Me.Controls.Add(Me.DSt_Liturgy_GospelTextBox)
        Me.Controls.Add(DSt_HirmosLabel)
        Me.Controls.Add(Me.DSt_HirmosTextBox)
        Me.Controls.Add(DSt_KinonikonLabel)
        Me.Controls.Add(Me.DSt_KinonikonTextBox)
        Me.Controls.Add(DSt_ApolysisLabel)
        Me.Controls.Add(Me.DSt_ApolysisTextBox)
        Me.Controls.Add(DSt_Field1Label)
        Me.Controls.Add(Me.DSt_Field1TextBox)
        Me.Controls.Add(DSt_Field2Label)
        Me.Controls.Add(Me.DSt_Field2TextBox)
        Me.Controls.Add(DSt_Field3Label)
        Me.Controls.Add(Me.DSt_Field3TextBox)
        Me.Controls.Add(SStIndexLabel)
        Me.Controls.Add(Me.SStIndexTextBox)
        Me.Controls.Add(SStReading1Label)
        Me.Controls.Add(Me.SStReading1TextBox)
        Me.Controls.Add(SStReading2Label)
        Me.Controls.Add(Me.SStReading2TextBox)
        Me.Controls.Add(SStReading3Label)
        Me.Controls.Add(Me.SStReading3TextBox)
        Me.Controls.Add(SStReading4Label)
        Me.Controls.Add(Me.SStReading4TextBox)
        Me.Controls.Add(SStReading5Label)
        Me.Controls.Add(Me.SStReading5TextBox)
        Me.Controls.Add(SStReading6Label)
        Me.Controls.Add(Me.SStReading6TextBox)
        Me.Controls.Add(SStReading7Label)
        Me.Controls.Add(Me.SStReading7TextBox)
        Me.Controls.Add(SStReading8Label)
        Me.Controls.Add(Me.SStReading8TextBox)
        Me.Controls.Add(SStReading9Label)
        Me.Controls.Add(Me.SStReading9TextBox)
        Me.Controls.Add(SSAT_IndexLabel)
        Me.Controls.Add(Me.SSAT_IndexTextBox)
        Me.Controls.Add(SSAT_ReferenceLabel)
        Me.Controls.Add(Me.SSAT_ReferenceTextBox)
        Me.Controls.Add(SSAT_FeastLabel)
        Me.Controls.Add(Me.SSAT_FeastTextBox)
        Me.Controls.Add(SSAT_ClassLabel)
        Me.Controls.Add(Me.SSAT_ClassTextBox)
        Me.Controls.Add(SSAT_Orthros_GospelLabel)
        Me.Controls.Add(Me.SSAT_Orthros_GospelTextBox)
        Me.Controls.Add(SSAT_Liturgy_TypeLabel)
        Me.Controls.Add(Me.SSAT_Liturgy_TypeTextBox)
        Me.Controls.Add(SSAT_AntiphonsLabel)
        Me.Controls.Add(Me.SSAT_AntiphonsTextBox)
        Me.Controls.Add(SSAT_IsozikonLabel)
        Me.Controls.Add(Me.SSAT_IsozikonTextBox)
        Me.Controls.Add(SSAT_Troparion1Label)
        Me.Controls.Add(Me.SSAT_Troparion1TextBox)
        Me.Controls.Add(SSAT_Troparion2Label)
        Me.Controls.Add(Me.SSAT_Troparion2TextBox)
        Me.Controls.Add(SSAT_Troparion3Label)
        Me.Controls.Add(Me.SSAT_Troparion3TextBox)
        Me.Controls.Add(SSAT_Kondakion1Label)
        Me.Controls.Add(Me.SSAT_Kondakion1TextBox)
        Me.Controls.Add(SSAT_Kondakion2Label)
        Me.Controls.Add(Me.SSAT_Kondakion2TextBox)
        Me.Controls.Add(SSAT_TrisagionLabel)
        Me.Controls.Add(Me.SSAT_TrisagionTextBox)
        Me.Controls.Add(SSAT_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.SSAT_Liturgy_EpistleTextBox)
        Me.Controls.Add(SSAT_Liturgy_GospelLabel)
        Me.Controls.Add(Me.SSAT_Liturgy_GospelTextBox)
        Me.Controls.Add(SSAT_HirmosLabel)
        Me.Controls.Add(Me.SSAT_HirmosTextBox)
        Me.Controls.Add(SSAT_KinonikonLabel)
        Me.Controls.Add(Me.SSAT_KinonikonTextBox)
        Me.Controls.Add(SSAT_Post_CommunionLabel)
        Me.Controls.Add(Me.SSAT_Post_CommunionTextBox)
        Me.Controls.Add(SSAT_ApolysisLabel)
        Me.Controls.Add(Me.SSAT_ApolysisTextBox)
        Me.Controls.Add(SSAT_Special_BlessingsLabel)
        Me.Controls.Add(Me.SSAT_Special_BlessingsTextBox)
        Me.Controls.Add(Me.SpecialSaturdayDataGridView)
        Me.Controls.Add(Me.SpecialSaturdayBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BASIC_SSAT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "S P E C I A L     S A T U R D A Y S     D A T A"
        CType(Me.SpecialSaturdayBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecialSaturdayBindingNavigator.ResumeLayout(False)
        Me.SpecialSaturdayBindingNavigator.PerformLayout()
        CType(Me.SpecialSaturdayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SStReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialSaturdayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SpecialSaturdayBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents SpecialSaturdayBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents SpecialSaturdayDataGridView As DataGridView
    Friend WithEvents SSAT_IndexTextBox As TextBox
    Friend WithEvents SSAT_ReferenceTextBox As TextBox
    Friend WithEvents SSAT_FeastTextBox As TextBox
    Friend WithEvents SSAT_ClassTextBox As TextBox
    Friend WithEvents SSAT_Orthros_GospelTextBox As TextBox
    Friend WithEvents SSAT_Liturgy_TypeTextBox As TextBox
    Friend WithEvents SSAT_AntiphonsTextBox As TextBox
    Friend WithEvents SSAT_IsozikonTextBox As TextBox
    Friend WithEvents SSAT_Troparion1TextBox As TextBox
    Friend WithEvents SSAT_Troparion2TextBox As TextBox
    Friend WithEvents SSAT_Troparion3TextBox As TextBox
    Friend WithEvents SSAT_Kondakion1TextBox As TextBox
    Friend WithEvents SSAT_Kondakion2TextBox As TextBox
    Friend WithEvents SSAT_TrisagionTextBox As TextBox
    Friend WithEvents SSAT_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents SSAT_Liturgy_GospelTextBox As TextBox
    Friend WithEvents SSAT_HirmosTextBox As TextBox
    Friend WithEvents SSAT_KinonikonTextBox As TextBox
    Friend WithEvents SSAT_Post_CommunionTextBox As TextBox
    Friend WithEvents SSAT_ApolysisTextBox As TextBox
    Friend WithEvents SSAT_Special_BlessingsTextBox As TextBox
    Friend WithEvents SStIndexTextBox As TextBox
    Friend WithEvents SStReading1TextBox As TextBox
    Friend WithEvents SStReading2TextBox As TextBox
    Friend WithEvents SStReading3TextBox As TextBox
    Friend WithEvents SStReading4TextBox As TextBox
    Friend WithEvents SStReading5TextBox As TextBox
    Friend WithEvents SStReading6TextBox As TextBox
    Friend WithEvents SStReading7TextBox As TextBox
    Friend WithEvents SStReading8TextBox As TextBox
    Friend WithEvents SStReading9TextBox As TextBox
    Friend WithEvents DSt_IndexTextBox As TextBox
    Friend WithEvents DSt_AntiphonsTextBox As TextBox
    Friend WithEvents DSt_IsozikonTextBox As TextBox
    Friend WithEvents DSt_Troparion1TextBox As TextBox
    Friend WithEvents DSt_Troparion2TextBox As TextBox
    Friend WithEvents DSt_Troparion3TextBox As TextBox
    Friend WithEvents DSt_Kondakion1TextBox As TextBox
    Friend WithEvents DSt_Kondakion2TextBox As TextBox
    Friend WithEvents DSt_TrisagionTextBox As TextBox
    Friend WithEvents DSt_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DSt_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DSt_HirmosTextBox As TextBox
    Friend WithEvents DSt_KinonikonTextBox As TextBox
    Friend WithEvents DSt_ApolysisTextBox As TextBox
    Friend WithEvents DSt_Field1TextBox As TextBox
    Friend WithEvents DSt_Field2TextBox As TextBox
    Friend WithEvents DSt_Field3TextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Typiconc_QualeNorDataSet As typiconc_QualeNorDataSet
    Friend WithEvents SStReadingsBindingSource As BindingSource
    Friend WithEvents SStReadingsTableAdapter As typiconc_QualeNorDataSetTableAdapters.SStReadingsTableAdapter
    Friend WithEvents DetailedSSatBindingSource As BindingSource
    Friend WithEvents DetailedSSatTableAdapter As typiconc_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter
    Friend WithEvents SpecialSaturdayBindingSource As BindingSource
    Friend WithEvents SpecialSaturdayTableAdapter As typiconc_QualeNorDataSetTableAdapters.SpecialSaturdayTableAdapter
End Class

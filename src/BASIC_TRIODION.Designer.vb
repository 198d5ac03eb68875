<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BASIC_TRIODION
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
        Dim TvIndexLabel As System.Windows.Forms.Label
        Dim TvReading1Label As System.Windows.Forms.Label
        Dim TvReading2Label As System.Windows.Forms.Label
        Dim TvReading3Label As System.Windows.Forms.Label
        Dim TvReading4Label As System.Windows.Forms.Label
        Dim TvReading5Label As System.Windows.Forms.Label
        Dim TvReading6Label As System.Windows.Forms.Label
        Dim TvReading7Label As System.Windows.Forms.Label
        Dim TvReading8Label As System.Windows.Forms.Label
        Dim TvReading9Label As System.Windows.Forms.Label
        Dim T_IndexLabel As System.Windows.Forms.Label
        Dim T_ReferenceLabel As System.Windows.Forms.Label
        Dim T_FeastLabel As System.Windows.Forms.Label
        Dim T_ClassLabel As System.Windows.Forms.Label
        Dim T_Orthros_GospelLabel As System.Windows.Forms.Label
        Dim T_Liturgy_TypeLabel As System.Windows.Forms.Label
        Dim T_AntiphonsLabel As System.Windows.Forms.Label
        Dim T_IsozikonLabel As System.Windows.Forms.Label
        Dim T_Troparion1Label As System.Windows.Forms.Label
        Dim T_Troparion2Label As System.Windows.Forms.Label
        Dim T_Troparion3Label As System.Windows.Forms.Label
        Dim T_Kondakion1Label As System.Windows.Forms.Label
        Dim T_Kondakion2Label As System.Windows.Forms.Label
        Dim T_TrisagionLabel As System.Windows.Forms.Label
        Dim T_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim T_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim T_HirmosLabel As System.Windows.Forms.Label
        Dim T_KinonikonLabel As System.Windows.Forms.Label
        Dim T_Post_CommunionLabel As System.Windows.Forms.Label
        Dim T_ApolysisLabel As System.Windows.Forms.Label
        Dim T_Special_BlessingsLabel As System.Windows.Forms.Label
        Dim Dt_IndexLabel As System.Windows.Forms.Label
        Dim Dt_AntiphonsLabel As System.Windows.Forms.Label
        Dim Dt_IsozikonLabel As System.Windows.Forms.Label
        Dim Dt_Troparion1Label As System.Windows.Forms.Label
        Dim Dt_Troparion2Label As System.Windows.Forms.Label
        Dim Dt_Troparion3Label As System.Windows.Forms.Label
        Dim Dt_Kondakion1Label As System.Windows.Forms.Label
        Dim Dt_Kondakion2Label As System.Windows.Forms.Label
        Dim Dt_TrisagionLabel As System.Windows.Forms.Label
        Dim Dt_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim Dt_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim Dt_HirmosLabel As System.Windows.Forms.Label
        Dim Dt_KinonikonLabel As System.Windows.Forms.Label
        Dim Dt_ApolysisLabel As System.Windows.Forms.Label
        Dim Dt_Field1Label As System.Windows.Forms.Label
        Dim Dt_Field2Label As System.Windows.Forms.Label
        Dim Dt_Field3Label As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BASIC_TRIODION))
        Me.TriodionDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.TvIndexTextBox = New System.Windows.Forms.TextBox()
        Me.TvReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TvReading1TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading2TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading3TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading4TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading5TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading6TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading7TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading8TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading9TextBox = New System.Windows.Forms.TextBox()
        Me.T_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.T_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.T_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.T_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.T_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_TypeTextBox = New System.Windows.Forms.TextBox()
        Me.T_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.T_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.T_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.T_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.T_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.T_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.T_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.T_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.T_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DetailedTriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dt_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TriodionBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TriodionBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TvReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TvReadingsTableAdapter()
        Me.DetailedTriodionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedTriodionTableAdapter()
        Me.TriodionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TriodionTableAdapter()
        TvIndexLabel = New System.Windows.Forms.Label()
        TvReading1Label = New System.Windows.Forms.Label()
        TvReading2Label = New System.Windows.Forms.Label()
        TvReading3Label = New System.Windows.Forms.Label()
        TvReading4Label = New System.Windows.Forms.Label()
        TvReading5Label = New System.Windows.Forms.Label()
        TvReading6Label = New System.Windows.Forms.Label()
        TvReading7Label = New System.Windows.Forms.Label()
        TvReading8Label = New System.Windows.Forms.Label()
        TvReading9Label = New System.Windows.Forms.Label()
        T_IndexLabel = New System.Windows.Forms.Label()
        T_ReferenceLabel = New System.Windows.Forms.Label()
        T_FeastLabel = New System.Windows.Forms.Label()
        T_ClassLabel = New System.Windows.Forms.Label()
        T_Orthros_GospelLabel = New System.Windows.Forms.Label()
        T_Liturgy_TypeLabel = New System.Windows.Forms.Label()
        T_AntiphonsLabel = New System.Windows.Forms.Label()
        T_IsozikonLabel = New System.Windows.Forms.Label()
        T_Troparion1Label = New System.Windows.Forms.Label()
        T_Troparion2Label = New System.Windows.Forms.Label()
        T_Troparion3Label = New System.Windows.Forms.Label()
        T_Kondakion1Label = New System.Windows.Forms.Label()
        T_Kondakion2Label = New System.Windows.Forms.Label()
        T_TrisagionLabel = New System.Windows.Forms.Label()
        T_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        T_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        T_HirmosLabel = New System.Windows.Forms.Label()
        T_KinonikonLabel = New System.Windows.Forms.Label()
        T_Post_CommunionLabel = New System.Windows.Forms.Label()
        T_ApolysisLabel = New System.Windows.Forms.Label()
        T_Special_BlessingsLabel = New System.Windows.Forms.Label()
        Dt_IndexLabel = New System.Windows.Forms.Label()
        Dt_AntiphonsLabel = New System.Windows.Forms.Label()
        Dt_IsozikonLabel = New System.Windows.Forms.Label()
        Dt_Troparion1Label = New System.Windows.Forms.Label()
        Dt_Troparion2Label = New System.Windows.Forms.Label()
        Dt_Troparion3Label = New System.Windows.Forms.Label()
        Dt_Kondakion1Label = New System.Windows.Forms.Label()
        Dt_Kondakion2Label = New System.Windows.Forms.Label()
        Dt_TrisagionLabel = New System.Windows.Forms.Label()
        Dt_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        Dt_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        Dt_HirmosLabel = New System.Windows.Forms.Label()
        Dt_KinonikonLabel = New System.Windows.Forms.Label()
        Dt_ApolysisLabel = New System.Windows.Forms.Label()
        Dt_Field1Label = New System.Windows.Forms.Label()
        Dt_Field2Label = New System.Windows.Forms.Label()
        Dt_Field3Label = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.TriodionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedTriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriodionBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TriodionBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TvIndexLabel
        '
        TvIndexLabel.AutoSize = True
        TvIndexLabel.Location = New System.Drawing.Point(809, 564)
        TvIndexLabel.Name = "TvIndexLabel"
        TvIndexLabel.Size = New System.Drawing.Size(55, 16)
        TvIndexLabel.TabIndex = 2
        TvIndexLabel.Text = "tv Index:"
        '
        'TvReading1Label
        '
        TvReading1Label.AutoSize = True
        TvReading1Label.Location = New System.Drawing.Point(781, 586)
        TvReading1Label.Name = "TvReading1Label"
        TvReading1Label.Size = New System.Drawing.Size(82, 16)
        TvReading1Label.TabIndex = 4
        TvReading1Label.Text = "tv Reading1:"
        '
        'TvReading2Label
        '
        TvReading2Label.AutoSize = True
        TvReading2Label.Location = New System.Drawing.Point(781, 608)
        TvReading2Label.Name = "TvReading2Label"
        TvReading2Label.Size = New System.Drawing.Size(82, 16)
        TvReading2Label.TabIndex = 6
        TvReading2Label.Text = "tv Reading2:"
        '
        'TvReading3Label
        '
        TvReading3Label.AutoSize = True
        TvReading3Label.Location = New System.Drawing.Point(781, 630)
        TvReading3Label.Name = "TvReading3Label"
        TvReading3Label.Size = New System.Drawing.Size(82, 16)
        TvReading3Label.TabIndex = 8
        TvReading3Label.Text = "tv Reading3:"
        '
        'TvReading4Label
        '
        TvReading4Label.AutoSize = True
        TvReading4Label.Location = New System.Drawing.Point(781, 652)
        TvReading4Label.Name = "TvReading4Label"
        TvReading4Label.Size = New System.Drawing.Size(82, 16)
        TvReading4Label.TabIndex = 10
        TvReading4Label.Text = "tv Reading4:"
        '
        'TvReading5Label
        '
        TvReading5Label.AutoSize = True
        TvReading5Label.Location = New System.Drawing.Point(781, 674)
        TvReading5Label.Name = "TvReading5Label"
        TvReading5Label.Size = New System.Drawing.Size(82, 16)
        TvReading5Label.TabIndex = 12
        TvReading5Label.Text = "tv Reading5:"
        '
        'TvReading6Label
        '
        TvReading6Label.AutoSize = True
        TvReading6Label.Location = New System.Drawing.Point(781, 696)
        TvReading6Label.Name = "TvReading6Label"
        TvReading6Label.Size = New System.Drawing.Size(82, 16)
        TvReading6Label.TabIndex = 14
        TvReading6Label.Text = "tv Reading6:"
        '
        'TvReading7Label
        '
        TvReading7Label.AutoSize = True
        TvReading7Label.Location = New System.Drawing.Point(781, 718)
        TvReading7Label.Name = "TvReading7Label"
        TvReading7Label.Size = New System.Drawing.Size(82, 16)
        TvReading7Label.TabIndex = 16
        TvReading7Label.Text = "tv Reading7:"
        '
        'TvReading8Label
        '
        TvReading8Label.AutoSize = True
        TvReading8Label.Location = New System.Drawing.Point(781, 740)
        TvReading8Label.Name = "TvReading8Label"
        TvReading8Label.Size = New System.Drawing.Size(82, 16)
        TvReading8Label.TabIndex = 18
        TvReading8Label.Text = "tv Reading8:"
        '
        'TvReading9Label
        '
        TvReading9Label.AutoSize = True
        TvReading9Label.Location = New System.Drawing.Point(781, 762)
        TvReading9Label.Name = "TvReading9Label"
        TvReading9Label.Size = New System.Drawing.Size(82, 16)
        TvReading9Label.TabIndex = 20
        TvReading9Label.Text = "tv Reading9:"
        '
        'T_IndexLabel
        '
        T_IndexLabel.AutoSize = True
        T_IndexLabel.Location = New System.Drawing.Point(810, 49)
        T_IndexLabel.Name = "T_IndexLabel"
        T_IndexLabel.Size = New System.Drawing.Size(55, 16)
        T_IndexLabel.TabIndex = 22
        T_IndexLabel.Text = "T-Index:"
        '
        'T_ReferenceLabel
        '
        T_ReferenceLabel.AutoSize = True
        T_ReferenceLabel.Location = New System.Drawing.Point(777, 74)
        T_ReferenceLabel.Name = "T_ReferenceLabel"
        T_ReferenceLabel.Size = New System.Drawing.Size(86, 16)
        T_ReferenceLabel.TabIndex = 24
        T_ReferenceLabel.Text = "T-Reference:"
        '
        'T_FeastLabel
        '
        T_FeastLabel.AutoSize = True
        T_FeastLabel.Location = New System.Drawing.Point(808, 96)
        T_FeastLabel.Name = "T_FeastLabel"
        T_FeastLabel.Size = New System.Drawing.Size(57, 16)
        T_FeastLabel.TabIndex = 26
        T_FeastLabel.Text = "T-Feast:"
        '
        'T_ClassLabel
        '
        T_ClassLabel.AutoSize = True
        T_ClassLabel.Location = New System.Drawing.Point(809, 118)
        T_ClassLabel.Name = "T_ClassLabel"
        T_ClassLabel.Size = New System.Drawing.Size(57, 16)
        T_ClassLabel.TabIndex = 28
        T_ClassLabel.Text = "T-Class:"
        '
        'T_Orthros_GospelLabel
        '
        T_Orthros_GospelLabel.AutoSize = True
        T_Orthros_GospelLabel.Location = New System.Drawing.Point(746, 140)
        T_Orthros_GospelLabel.Name = "T_Orthros_GospelLabel"
        T_Orthros_GospelLabel.Size = New System.Drawing.Size(113, 16)
        T_Orthros_GospelLabel.TabIndex = 30
        T_Orthros_GospelLabel.Text = "T-Orthros Gospel:"
        '
        'T_Liturgy_TypeLabel
        '
        T_Liturgy_TypeLabel.AutoSize = True
        T_Liturgy_TypeLabel.Location = New System.Drawing.Point(764, 162)
        T_Liturgy_TypeLabel.Name = "T_Liturgy_TypeLabel"
        T_Liturgy_TypeLabel.Size = New System.Drawing.Size(97, 16)
        T_Liturgy_TypeLabel.TabIndex = 32
        T_Liturgy_TypeLabel.Text = "T-Liturgy Type:"
        '
        'T_AntiphonsLabel
        '
        T_AntiphonsLabel.AutoSize = True
        T_AntiphonsLabel.Location = New System.Drawing.Point(780, 184)
        T_AntiphonsLabel.Name = "T_AntiphonsLabel"
        T_AntiphonsLabel.Size = New System.Drawing.Size(82, 16)
        T_AntiphonsLabel.TabIndex = 34
        T_AntiphonsLabel.Text = "T-Antiphons:"
        '
        'T_IsozikonLabel
        '
        T_IsozikonLabel.AutoSize = True
        T_IsozikonLabel.Location = New System.Drawing.Point(792, 230)
        T_IsozikonLabel.Name = "T_IsozikonLabel"
        T_IsozikonLabel.Size = New System.Drawing.Size(72, 16)
        T_IsozikonLabel.TabIndex = 36
        T_IsozikonLabel.Text = "T-Isozikon:"
        '
        'T_Troparion1Label
        '
        T_Troparion1Label.AutoSize = True
        T_Troparion1Label.Location = New System.Drawing.Point(773, 256)
        T_Troparion1Label.Name = "T_Troparion1Label"
        T_Troparion1Label.Size = New System.Drawing.Size(89, 16)
        T_Troparion1Label.TabIndex = 38
        T_Troparion1Label.Text = "T-Troparion1:"
        '
        'T_Troparion2Label
        '
        T_Troparion2Label.AutoSize = True
        T_Troparion2Label.Location = New System.Drawing.Point(773, 278)
        T_Troparion2Label.Name = "T_Troparion2Label"
        T_Troparion2Label.Size = New System.Drawing.Size(89, 16)
        T_Troparion2Label.TabIndex = 40
        T_Troparion2Label.Text = "T-Troparion2:"
        '
        'T_Troparion3Label
        '
        T_Troparion3Label.AutoSize = True
        T_Troparion3Label.Location = New System.Drawing.Point(773, 300)
        T_Troparion3Label.Name = "T_Troparion3Label"
        T_Troparion3Label.Size = New System.Drawing.Size(89, 16)
        T_Troparion3Label.TabIndex = 42
        T_Troparion3Label.Text = "T-Troparion3:"
        '
        'T_Kondakion1Label
        '
        T_Kondakion1Label.AutoSize = True
        T_Kondakion1Label.Location = New System.Drawing.Point(768, 322)
        T_Kondakion1Label.Name = "T_Kondakion1Label"
        T_Kondakion1Label.Size = New System.Drawing.Size(94, 16)
        T_Kondakion1Label.TabIndex = 44
        T_Kondakion1Label.Text = "T-Kondakion1:"
        '
        'T_Kondakion2Label
        '
        T_Kondakion2Label.AutoSize = True
        T_Kondakion2Label.Location = New System.Drawing.Point(768, 344)
        T_Kondakion2Label.Name = "T_Kondakion2Label"
        T_Kondakion2Label.Size = New System.Drawing.Size(94, 16)
        T_Kondakion2Label.TabIndex = 46
        T_Kondakion2Label.Text = "T-Kondakion2:"
        '
        'T_TrisagionLabel
        '
        T_TrisagionLabel.AutoSize = True
        T_TrisagionLabel.Location = New System.Drawing.Point(784, 366)
        T_TrisagionLabel.Name = "T_TrisagionLabel"
        T_TrisagionLabel.Size = New System.Drawing.Size(80, 16)
        T_TrisagionLabel.TabIndex = 48
        T_TrisagionLabel.Text = "T-Trisagion:"
        '
        'T_Liturgy_EpistleLabel
        '
        T_Liturgy_EpistleLabel.AutoSize = True
        T_Liturgy_EpistleLabel.Location = New System.Drawing.Point(754, 388)
        T_Liturgy_EpistleLabel.Name = "T_Liturgy_EpistleLabel"
        T_Liturgy_EpistleLabel.Size = New System.Drawing.Size(106, 16)
        T_Liturgy_EpistleLabel.TabIndex = 50
        T_Liturgy_EpistleLabel.Text = "T-Liturgy Epistle:"
        '
        'T_Liturgy_GospelLabel
        '
        T_Liturgy_GospelLabel.AutoSize = True
        T_Liturgy_GospelLabel.Location = New System.Drawing.Point(751, 410)
        T_Liturgy_GospelLabel.Name = "T_Liturgy_GospelLabel"
        T_Liturgy_GospelLabel.Size = New System.Drawing.Size(109, 16)
        T_Liturgy_GospelLabel.TabIndex = 52
        T_Liturgy_GospelLabel.Text = "T-Liturgy Gospel:"
        '
        'T_HirmosLabel
        '
        T_HirmosLabel.AutoSize = True
        T_HirmosLabel.Location = New System.Drawing.Point(799, 432)
        T_HirmosLabel.Name = "T_HirmosLabel"
        T_HirmosLabel.Size = New System.Drawing.Size(66, 16)
        T_HirmosLabel.TabIndex = 54
        T_HirmosLabel.Text = "T-Hirmos:"
        '
        'T_KinonikonLabel
        '
        T_KinonikonLabel.AutoSize = True
        T_KinonikonLabel.Location = New System.Drawing.Point(781, 454)
        T_KinonikonLabel.Name = "T_KinonikonLabel"
        T_KinonikonLabel.Size = New System.Drawing.Size(81, 16)
        T_KinonikonLabel.TabIndex = 56
        T_KinonikonLabel.Text = "T-Kinonikon:"
        '
        'T_Post_CommunionLabel
        '
        T_Post_CommunionLabel.AutoSize = True
        T_Post_CommunionLabel.Location = New System.Drawing.Point(737, 476)
        T_Post_CommunionLabel.Name = "T_Post_CommunionLabel"
        T_Post_CommunionLabel.Size = New System.Drawing.Size(124, 16)
        T_Post_CommunionLabel.TabIndex = 58
        T_Post_CommunionLabel.Text = "T-Post Communion:"
        '
        'T_ApolysisLabel
        '
        T_ApolysisLabel.AutoSize = True
        T_ApolysisLabel.Location = New System.Drawing.Point(791, 498)
        T_ApolysisLabel.Name = "T_ApolysisLabel"
        T_ApolysisLabel.Size = New System.Drawing.Size(75, 16)
        T_ApolysisLabel.TabIndex = 60
        T_ApolysisLabel.Text = "T-Apolysis:"
        '
        'T_Special_BlessingsLabel
        '
        T_Special_BlessingsLabel.AutoSize = True
        T_Special_BlessingsLabel.Location = New System.Drawing.Point(733, 520)
        T_Special_BlessingsLabel.Name = "T_Special_BlessingsLabel"
        T_Special_BlessingsLabel.Size = New System.Drawing.Size(131, 16)
        T_Special_BlessingsLabel.TabIndex = 62
        T_Special_BlessingsLabel.Text = "T-Special Blessings:"
        '
        'Dt_IndexLabel
        '
        Dt_IndexLabel.AutoSize = True
        Dt_IndexLabel.Location = New System.Drawing.Point(1136, 52)
        Dt_IndexLabel.Name = "Dt_IndexLabel"
        Dt_IndexLabel.Size = New System.Drawing.Size(57, 16)
        Dt_IndexLabel.TabIndex = 64
        Dt_IndexLabel.Text = "dt-Index:"
        '
        'Dt_AntiphonsLabel
        '
        Dt_AntiphonsLabel.AutoSize = True
        Dt_AntiphonsLabel.Location = New System.Drawing.Point(1109, 184)
        Dt_AntiphonsLabel.Name = "Dt_AntiphonsLabel"
        Dt_AntiphonsLabel.Size = New System.Drawing.Size(84, 16)
        Dt_AntiphonsLabel.TabIndex = 66
        Dt_AntiphonsLabel.Text = "dt-Antiphons:"
        '
        'Dt_IsozikonLabel
        '
        Dt_IsozikonLabel.AutoSize = True
        Dt_IsozikonLabel.Location = New System.Drawing.Point(1119, 230)
        Dt_IsozikonLabel.Name = "Dt_IsozikonLabel"
        Dt_IsozikonLabel.Size = New System.Drawing.Size(74, 16)
        Dt_IsozikonLabel.TabIndex = 68
        Dt_IsozikonLabel.Text = "dt-Isozikon:"
        '
        'Dt_Troparion1Label
        '
        Dt_Troparion1Label.AutoSize = True
        Dt_Troparion1Label.Location = New System.Drawing.Point(1102, 256)
        Dt_Troparion1Label.Name = "Dt_Troparion1Label"
        Dt_Troparion1Label.Size = New System.Drawing.Size(91, 16)
        Dt_Troparion1Label.TabIndex = 70
        Dt_Troparion1Label.Text = "dt-Troparion1:"
        '
        'Dt_Troparion2Label
        '
        Dt_Troparion2Label.AutoSize = True
        Dt_Troparion2Label.Location = New System.Drawing.Point(1102, 278)
        Dt_Troparion2Label.Name = "Dt_Troparion2Label"
        Dt_Troparion2Label.Size = New System.Drawing.Size(91, 16)
        Dt_Troparion2Label.TabIndex = 72
        Dt_Troparion2Label.Text = "dt-Troparion2:"
        '
        'Dt_Troparion3Label
        '
        Dt_Troparion3Label.AutoSize = True
        Dt_Troparion3Label.Location = New System.Drawing.Point(1102, 300)
        Dt_Troparion3Label.Name = "Dt_Troparion3Label"
        Dt_Troparion3Label.Size = New System.Drawing.Size(91, 16)
        Dt_Troparion3Label.TabIndex = 74
        Dt_Troparion3Label.Text = "dt-Troparion3:"
        '
        'Dt_Kondakion1Label
        '
        Dt_Kondakion1Label.AutoSize = True
        Dt_Kondakion1Label.Location = New System.Drawing.Point(1097, 322)
        Dt_Kondakion1Label.Name = "Dt_Kondakion1Label"
        Dt_Kondakion1Label.Size = New System.Drawing.Size(96, 16)
        Dt_Kondakion1Label.TabIndex = 76
        Dt_Kondakion1Label.Text = "dt-Kondakion1:"
        '
        'Dt_Kondakion2Label
        '
        Dt_Kondakion2Label.AutoSize = True
        Dt_Kondakion2Label.Location = New System.Drawing.Point(1097, 344)
        Dt_Kondakion2Label.Name = "Dt_Kondakion2Label"
        Dt_Kondakion2Label.Size = New System.Drawing.Size(96, 16)
        Dt_Kondakion2Label.TabIndex = 78
        Dt_Kondakion2Label.Text = "dt-Kondakion2:"
        '
        'Dt_TrisagionLabel
        '
        Dt_TrisagionLabel.AutoSize = True
        Dt_TrisagionLabel.Location = New System.Drawing.Point(1111, 366)
        Dt_TrisagionLabel.Name = "Dt_TrisagionLabel"
        Dt_TrisagionLabel.Size = New System.Drawing.Size(82, 16)
        Dt_TrisagionLabel.TabIndex = 80
        Dt_TrisagionLabel.Text = "dt-Trisagion:"
        '
        'Dt_Liturgy_EpistleLabel
        '
        Dt_Liturgy_EpistleLabel.AutoSize = True
        Dt_Liturgy_EpistleLabel.Location = New System.Drawing.Point(1085, 388)
        Dt_Liturgy_EpistleLabel.Name = "Dt_Liturgy_EpistleLabel"
        Dt_Liturgy_EpistleLabel.Size = New System.Drawing.Size(108, 16)
        Dt_Liturgy_EpistleLabel.TabIndex = 82
        Dt_Liturgy_EpistleLabel.Text = "dt-Liturgy Epistle:"
        '
        'Dt_Liturgy_GospelLabel
        '
        Dt_Liturgy_GospelLabel.AutoSize = True
        Dt_Liturgy_GospelLabel.Location = New System.Drawing.Point(1082, 410)
        Dt_Liturgy_GospelLabel.Name = "Dt_Liturgy_GospelLabel"
        Dt_Liturgy_GospelLabel.Size = New System.Drawing.Size(111, 16)
        Dt_Liturgy_GospelLabel.TabIndex = 84
        Dt_Liturgy_GospelLabel.Text = "dt-Liturgy Gospel:"
        '
        'Dt_HirmosLabel
        '
        Dt_HirmosLabel.AutoSize = True
        Dt_HirmosLabel.Location = New System.Drawing.Point(1125, 432)
        Dt_HirmosLabel.Name = "Dt_HirmosLabel"
        Dt_HirmosLabel.Size = New System.Drawing.Size(68, 16)
        Dt_HirmosLabel.TabIndex = 86
        Dt_HirmosLabel.Text = "dt-Hirmos:"
        '
        'Dt_KinonikonLabel
        '
        Dt_KinonikonLabel.AutoSize = True
        Dt_KinonikonLabel.Location = New System.Drawing.Point(1110, 454)
        Dt_KinonikonLabel.Name = "Dt_KinonikonLabel"
        Dt_KinonikonLabel.Size = New System.Drawing.Size(83, 16)
        Dt_KinonikonLabel.TabIndex = 88
        Dt_KinonikonLabel.Text = "dt-Kinonikon:"
        '
        'Dt_ApolysisLabel
        '
        Dt_ApolysisLabel.AutoSize = True
        Dt_ApolysisLabel.Location = New System.Drawing.Point(1116, 498)
        Dt_ApolysisLabel.Name = "Dt_ApolysisLabel"
        Dt_ApolysisLabel.Size = New System.Drawing.Size(77, 16)
        Dt_ApolysisLabel.TabIndex = 90
        Dt_ApolysisLabel.Text = "dt-Apolysis:"
        '
        'Dt_Field1Label
        '
        Dt_Field1Label.AutoSize = True
        Dt_Field1Label.Location = New System.Drawing.Point(1131, 140)
        Dt_Field1Label.Name = "Dt_Field1Label"
        Dt_Field1Label.Size = New System.Drawing.Size(62, 16)
        Dt_Field1Label.TabIndex = 92
        Dt_Field1Label.Text = "dt-Field1:"
        '
        'Dt_Field2Label
        '
        Dt_Field2Label.AutoSize = True
        Dt_Field2Label.Location = New System.Drawing.Point(1131, 205)
        Dt_Field2Label.Name = "Dt_Field2Label"
        Dt_Field2Label.Size = New System.Drawing.Size(62, 16)
        Dt_Field2Label.TabIndex = 94
        Dt_Field2Label.Text = "dt-Field2:"
        '
        'Dt_Field3Label
        '
        Dt_Field3Label.AutoSize = True
        Dt_Field3Label.Location = New System.Drawing.Point(1131, 550)
        Dt_Field3Label.Name = "Dt_Field3Label"
        Dt_Field3Label.Size = New System.Drawing.Size(62, 16)
        Dt_Field3Label.TabIndex = 96
        Dt_Field3Label.Text = "dt-Field3:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(1353, 140)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(122, 16)
        Label36.TabIndex = 180
        Label36.Text = "ORTHROS Gospel"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(1412, 205)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(63, 16)
        Label1.TabIndex = 181
        Label1.Text = "PRAYER"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(1397, 550)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(78, 16)
        Label2.TabIndex = 182
        Label2.Text = "PETITIONS"
        '
        'TriodionDataGridView
        '
        Me.TriodionDataGridView.AllowUserToAddRows = False
        Me.TriodionDataGridView.AllowUserToDeleteRows = False
        Me.TriodionDataGridView.AllowUserToResizeColumns = False
        Me.TriodionDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Info
        Me.TriodionDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TriodionDataGridView.AutoGenerateColumns = False
        Me.TriodionDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.TriodionDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TriodionDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.TriodionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TriodionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TriodionDataGridView.DataSource = Me.TriodionBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TriodionDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.TriodionDataGridView.Location = New System.Drawing.Point(12, 49)
        Me.TriodionDataGridView.Name = "TriodionDataGridView"
        Me.TriodionDataGridView.RowHeadersVisible = False
        Me.TriodionDataGridView.RowHeadersWidth = 51
        Me.TriodionDataGridView.RowTemplate.Height = 24
        Me.TriodionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TriodionDataGridView.Size = New System.Drawing.Size(712, 732)
        Me.TriodionDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "T-Index"
        Me.DataGridViewTextBoxColumn1.HeaderText = "T-Index"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "T-Feast"
        Me.DataGridViewTextBoxColumn3.HeaderText = "T-Feast"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 450
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "T-Class"
        Me.DataGridViewTextBoxColumn4.HeaderText = "T-Class"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'TriodionBindingSource
        '
        Me.TriodionBindingSource.DataMember = "Triodion"
        Me.TriodionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TvIndexTextBox
        '
        Me.TvIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvIndexTextBox.Location = New System.Drawing.Point(881, 561)
        Me.TvIndexTextBox.Name = "TvIndexTextBox"
        Me.TvIndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.TvIndexTextBox.TabIndex = 3
        Me.TvIndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TvReadingsBindingSource
        '
        Me.TvReadingsBindingSource.DataMember = "tvReadings"
        Me.TvReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'TvReading1TextBox
        '
        Me.TvReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading1TextBox.Location = New System.Drawing.Point(881, 583)
        Me.TvReading1TextBox.Name = "TvReading1TextBox"
        Me.TvReading1TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading1TextBox.TabIndex = 5
        '
        'TvReading2TextBox
        '
        Me.TvReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading2TextBox.Location = New System.Drawing.Point(881, 605)
        Me.TvReading2TextBox.Name = "TvReading2TextBox"
        Me.TvReading2TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading2TextBox.TabIndex = 7
        '
        'TvReading3TextBox
        '
        Me.TvReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading3TextBox.Location = New System.Drawing.Point(881, 627)
        Me.TvReading3TextBox.Name = "TvReading3TextBox"
        Me.TvReading3TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading3TextBox.TabIndex = 9
        '
        'TvReading4TextBox
        '
        Me.TvReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading4TextBox.Location = New System.Drawing.Point(881, 649)
        Me.TvReading4TextBox.Name = "TvReading4TextBox"
        Me.TvReading4TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading4TextBox.TabIndex = 11
        '
        'TvReading5TextBox
        '
        Me.TvReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading5TextBox.Location = New System.Drawing.Point(881, 671)
        Me.TvReading5TextBox.Name = "TvReading5TextBox"
        Me.TvReading5TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading5TextBox.TabIndex = 13
        '
        'TvReading6TextBox
        '
        Me.TvReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading6TextBox.Location = New System.Drawing.Point(881, 693)
        Me.TvReading6TextBox.Name = "TvReading6TextBox"
        Me.TvReading6TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading6TextBox.TabIndex = 15
        '
        'TvReading7TextBox
        '
        Me.TvReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading7TextBox.Location = New System.Drawing.Point(881, 715)
        Me.TvReading7TextBox.Name = "TvReading7TextBox"
        Me.TvReading7TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading7TextBox.TabIndex = 17
        '
        'TvReading8TextBox
        '
        Me.TvReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading8TextBox.Location = New System.Drawing.Point(881, 737)
        Me.TvReading8TextBox.Name = "TvReading8TextBox"
        Me.TvReading8TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading8TextBox.TabIndex = 19
        '
        'TvReading9TextBox
        '
        Me.TvReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading9TextBox.Location = New System.Drawing.Point(881, 759)
        Me.TvReading9TextBox.Name = "TvReading9TextBox"
        Me.TvReading9TextBox.Size = New System.Drawing.Size(159, 22)
        Me.TvReading9TextBox.TabIndex = 21
        '
        'T_IndexTextBox
        '
        Me.T_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_IndexTextBox.Location = New System.Drawing.Point(881, 49)
        Me.T_IndexTextBox.Name = "T_IndexTextBox"
        Me.T_IndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.T_IndexTextBox.TabIndex = 23
        Me.T_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_ReferenceTextBox
        '
        Me.T_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_ReferenceTextBox.Location = New System.Drawing.Point(881, 71)
        Me.T_ReferenceTextBox.Name = "T_ReferenceTextBox"
        Me.T_ReferenceTextBox.Size = New System.Drawing.Size(50, 22)
        Me.T_ReferenceTextBox.TabIndex = 25
        Me.T_ReferenceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_FeastTextBox
        '
        Me.T_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_FeastTextBox.Location = New System.Drawing.Point(881, 93)
        Me.T_FeastTextBox.Name = "T_FeastTextBox"
        Me.T_FeastTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_FeastTextBox.TabIndex = 27
        '
        'T_ClassTextBox
        '
        Me.T_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_ClassTextBox.Location = New System.Drawing.Point(881, 115)
        Me.T_ClassTextBox.Name = "T_ClassTextBox"
        Me.T_ClassTextBox.Size = New System.Drawing.Size(50, 22)
        Me.T_ClassTextBox.TabIndex = 29
        Me.T_ClassTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Orthros_GospelTextBox
        '
        Me.T_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Orthros_GospelTextBox.Location = New System.Drawing.Point(881, 137)
        Me.T_Orthros_GospelTextBox.Name = "T_Orthros_GospelTextBox"
        Me.T_Orthros_GospelTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Orthros_GospelTextBox.TabIndex = 31
        '
        'T_Liturgy_TypeTextBox
        '
        Me.T_Liturgy_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Liturgy_TypeTextBox.Location = New System.Drawing.Point(881, 159)
        Me.T_Liturgy_TypeTextBox.Name = "T_Liturgy_TypeTextBox"
        Me.T_Liturgy_TypeTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Liturgy_TypeTextBox.TabIndex = 33
        '
        'T_AntiphonsTextBox
        '
        Me.T_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_AntiphonsTextBox.Location = New System.Drawing.Point(881, 181)
        Me.T_AntiphonsTextBox.Name = "T_AntiphonsTextBox"
        Me.T_AntiphonsTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_AntiphonsTextBox.TabIndex = 35
        '
        'T_IsozikonTextBox
        '
        Me.T_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_IsozikonTextBox.Location = New System.Drawing.Point(881, 227)
        Me.T_IsozikonTextBox.Name = "T_IsozikonTextBox"
        Me.T_IsozikonTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_IsozikonTextBox.TabIndex = 37
        '
        'T_Troparion1TextBox
        '
        Me.T_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Troparion1TextBox.Location = New System.Drawing.Point(881, 253)
        Me.T_Troparion1TextBox.Name = "T_Troparion1TextBox"
        Me.T_Troparion1TextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Troparion1TextBox.TabIndex = 39
        '
        'T_Troparion2TextBox
        '
        Me.T_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Troparion2TextBox.Location = New System.Drawing.Point(881, 275)
        Me.T_Troparion2TextBox.Name = "T_Troparion2TextBox"
        Me.T_Troparion2TextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Troparion2TextBox.TabIndex = 41
        '
        'T_Troparion3TextBox
        '
        Me.T_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Troparion3TextBox.Location = New System.Drawing.Point(881, 297)
        Me.T_Troparion3TextBox.Name = "T_Troparion3TextBox"
        Me.T_Troparion3TextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Troparion3TextBox.TabIndex = 43
        '
        'T_Kondakion1TextBox
        '
        Me.T_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Kondakion1TextBox.Location = New System.Drawing.Point(881, 319)
        Me.T_Kondakion1TextBox.Name = "T_Kondakion1TextBox"
        Me.T_Kondakion1TextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Kondakion1TextBox.TabIndex = 45
        '
        'T_Kondakion2TextBox
        '
        Me.T_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Kondakion2TextBox.Location = New System.Drawing.Point(881, 341)
        Me.T_Kondakion2TextBox.Name = "T_Kondakion2TextBox"
        Me.T_Kondakion2TextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Kondakion2TextBox.TabIndex = 47
        '
        'T_TrisagionTextBox
        '
        Me.T_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_TrisagionTextBox.Location = New System.Drawing.Point(881, 363)
        Me.T_TrisagionTextBox.Name = "T_TrisagionTextBox"
        Me.T_TrisagionTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_TrisagionTextBox.TabIndex = 49
        '
        'T_Liturgy_EpistleTextBox
        '
        Me.T_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(881, 385)
        Me.T_Liturgy_EpistleTextBox.Name = "T_Liturgy_EpistleTextBox"
        Me.T_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(198, 22)
        Me.T_Liturgy_EpistleTextBox.TabIndex = 51
        '
        'T_Liturgy_GospelTextBox
        '
        Me.T_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Liturgy_GospelTextBox.Location = New System.Drawing.Point(881, 407)
        Me.T_Liturgy_GospelTextBox.Name = "T_Liturgy_GospelTextBox"
        Me.T_Liturgy_GospelTextBox.Size = New System.Drawing.Size(198, 22)
        Me.T_Liturgy_GospelTextBox.TabIndex = 53
        '
        'T_HirmosTextBox
        '
        Me.T_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_HirmosTextBox.Location = New System.Drawing.Point(881, 429)
        Me.T_HirmosTextBox.Name = "T_HirmosTextBox"
        Me.T_HirmosTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_HirmosTextBox.TabIndex = 55
        '
        'T_KinonikonTextBox
        '
        Me.T_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_KinonikonTextBox.Location = New System.Drawing.Point(881, 451)
        Me.T_KinonikonTextBox.Name = "T_KinonikonTextBox"
        Me.T_KinonikonTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_KinonikonTextBox.TabIndex = 57
        '
        'T_Post_CommunionTextBox
        '
        Me.T_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Post_CommunionTextBox.Location = New System.Drawing.Point(881, 473)
        Me.T_Post_CommunionTextBox.Name = "T_Post_CommunionTextBox"
        Me.T_Post_CommunionTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Post_CommunionTextBox.TabIndex = 59
        '
        'T_ApolysisTextBox
        '
        Me.T_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_ApolysisTextBox.Location = New System.Drawing.Point(881, 495)
        Me.T_ApolysisTextBox.Name = "T_ApolysisTextBox"
        Me.T_ApolysisTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_ApolysisTextBox.TabIndex = 61
        '
        'T_Special_BlessingsTextBox
        '
        Me.T_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Special_BlessingsTextBox.Location = New System.Drawing.Point(881, 517)
        Me.T_Special_BlessingsTextBox.Name = "T_Special_BlessingsTextBox"
        Me.T_Special_BlessingsTextBox.Size = New System.Drawing.Size(159, 22)
        Me.T_Special_BlessingsTextBox.TabIndex = 63
        Me.T_Special_BlessingsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dt_IndexTextBox
        '
        Me.Dt_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_IndexTextBox.Location = New System.Drawing.Point(1214, 49)
        Me.Dt_IndexTextBox.Name = "Dt_IndexTextBox"
        Me.Dt_IndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.Dt_IndexTextBox.TabIndex = 65
        Me.Dt_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DetailedTriodionBindingSource
        '
        Me.DetailedTriodionBindingSource.DataMember = "DetailedTriodion"
        Me.DetailedTriodionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'Dt_AntiphonsTextBox
        '
        Me.Dt_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_AntiphonsTextBox.Location = New System.Drawing.Point(1214, 180)
        Me.Dt_AntiphonsTextBox.Name = "Dt_AntiphonsTextBox"
        Me.Dt_AntiphonsTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_AntiphonsTextBox.TabIndex = 67
        '
        'Dt_IsozikonTextBox
        '
        Me.Dt_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_IsozikonTextBox.Location = New System.Drawing.Point(1214, 227)
        Me.Dt_IsozikonTextBox.Name = "Dt_IsozikonTextBox"
        Me.Dt_IsozikonTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_IsozikonTextBox.TabIndex = 69
        '
        'Dt_Troparion1TextBox
        '
        Me.Dt_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Troparion1TextBox.Location = New System.Drawing.Point(1214, 253)
        Me.Dt_Troparion1TextBox.Name = "Dt_Troparion1TextBox"
        Me.Dt_Troparion1TextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Troparion1TextBox.TabIndex = 71
        '
        'Dt_Troparion2TextBox
        '
        Me.Dt_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Troparion2TextBox.Location = New System.Drawing.Point(1214, 275)
        Me.Dt_Troparion2TextBox.Name = "Dt_Troparion2TextBox"
        Me.Dt_Troparion2TextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Troparion2TextBox.TabIndex = 73
        '
        'Dt_Troparion3TextBox
        '
        Me.Dt_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Troparion3TextBox.Location = New System.Drawing.Point(1214, 297)
        Me.Dt_Troparion3TextBox.Name = "Dt_Troparion3TextBox"
        Me.Dt_Troparion3TextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Troparion3TextBox.TabIndex = 75
        '
        'Dt_Kondakion1TextBox
        '
        Me.Dt_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Kondakion1TextBox.Location = New System.Drawing.Point(1214, 319)
        Me.Dt_Kondakion1TextBox.Name = "Dt_Kondakion1TextBox"
        Me.Dt_Kondakion1TextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Kondakion1TextBox.TabIndex = 77
        '
        'Dt_Kondakion2TextBox
        '
        Me.Dt_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Kondakion2TextBox.Location = New System.Drawing.Point(1214, 341)
        Me.Dt_Kondakion2TextBox.Name = "Dt_Kondakion2TextBox"
        Me.Dt_Kondakion2TextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Kondakion2TextBox.TabIndex = 79
        '
        'Dt_TrisagionTextBox
        '
        Me.Dt_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_TrisagionTextBox.Location = New System.Drawing.Point(1214, 363)
        Me.Dt_TrisagionTextBox.Name = "Dt_TrisagionTextBox"
        Me.Dt_TrisagionTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_TrisagionTextBox.TabIndex = 81
        '
        'Dt_Liturgy_EpistleTextBox
        '
        Me.Dt_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(1214, 385)
        Me.Dt_Liturgy_EpistleTextBox.Name = "Dt_Liturgy_EpistleTextBox"
        Me.Dt_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Liturgy_EpistleTextBox.TabIndex = 83
        '
        'Dt_Liturgy_GospelTextBox
        '
        Me.Dt_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Liturgy_GospelTextBox.Location = New System.Drawing.Point(1214, 407)
        Me.Dt_Liturgy_GospelTextBox.Name = "Dt_Liturgy_GospelTextBox"
        Me.Dt_Liturgy_GospelTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_Liturgy_GospelTextBox.TabIndex = 85
        '
        'Dt_HirmosTextBox
        '
        Me.Dt_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_HirmosTextBox.Location = New System.Drawing.Point(1214, 429)
        Me.Dt_HirmosTextBox.Name = "Dt_HirmosTextBox"
        Me.Dt_HirmosTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_HirmosTextBox.TabIndex = 87
        '
        'Dt_KinonikonTextBox
        '
        Me.Dt_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_KinonikonTextBox.Location = New System.Drawing.Point(1214, 451)
        Me.Dt_KinonikonTextBox.Name = "Dt_KinonikonTextBox"
        Me.Dt_KinonikonTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_KinonikonTextBox.TabIndex = 89
        '
        'Dt_ApolysisTextBox
        '
        Me.Dt_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_ApolysisTextBox.Location = New System.Drawing.Point(1214, 495)
        Me.Dt_ApolysisTextBox.Name = "Dt_ApolysisTextBox"
        Me.Dt_ApolysisTextBox.Size = New System.Drawing.Size(261, 22)
        Me.Dt_ApolysisTextBox.TabIndex = 91
        '
        'Dt_Field1TextBox
        '
        Me.Dt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Field1TextBox.Location = New System.Drawing.Point(1214, 137)
        Me.Dt_Field1TextBox.Name = "Dt_Field1TextBox"
        Me.Dt_Field1TextBox.Size = New System.Drawing.Size(133, 22)
        Me.Dt_Field1TextBox.TabIndex = 93
        '
        'Dt_Field2TextBox
        '
        Me.Dt_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Field2TextBox.Location = New System.Drawing.Point(1214, 202)
        Me.Dt_Field2TextBox.Name = "Dt_Field2TextBox"
        Me.Dt_Field2TextBox.Size = New System.Drawing.Size(192, 22)
        Me.Dt_Field2TextBox.TabIndex = 95
        '
        'Dt_Field3TextBox
        '
        Me.Dt_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Field3TextBox.Location = New System.Drawing.Point(1214, 547)
        Me.Dt_Field3TextBox.Name = "Dt_Field3TextBox"
        Me.Dt_Field3TextBox.Size = New System.Drawing.Size(177, 22)
        Me.Dt_Field3TextBox.TabIndex = 97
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'TriodionBindingNavigatorSaveItem
        '
        Me.TriodionBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TriodionBindingNavigatorSaveItem.Image = CType(resources.GetObject("TriodionBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TriodionBindingNavigatorSaveItem.Name = "TriodionBindingNavigatorSaveItem"
        Me.TriodionBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.TriodionBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TriodionBindingNavigator
        '
        Me.TriodionBindingNavigator.AddNewItem = Nothing
        Me.TriodionBindingNavigator.BindingSource = Me.TriodionBindingSource
        Me.TriodionBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TriodionBindingNavigator.DeleteItem = Nothing
        Me.TriodionBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TriodionBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.TriodionBindingNavigatorSaveItem})
        Me.TriodionBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TriodionBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TriodionBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TriodionBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TriodionBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TriodionBindingNavigator.Name = "TriodionBindingNavigator"
        Me.TriodionBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TriodionBindingNavigator.Size = New System.Drawing.Size(1539, 27)
        Me.TriodionBindingNavigator.TabIndex = 0
        Me.TriodionBindingNavigator.Text = "BindingNavigator1"
        '
        'TvReadingsTableAdapter
        '
        Me.TvReadingsTableAdapter.ClearBeforeFill = True
        '
        'DetailedTriodionTableAdapter
        '
        Me.DetailedTriodionTableAdapter.ClearBeforeFill = True
        '
        'TriodionTableAdapter
        '
        Me.TriodionTableAdapter.ClearBeforeFill = True
        '
        'BASIC_TRIODION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1539, 859)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label36)
        Me.Controls.Add(Dt_IndexLabel)
        Me.Controls.Add(Me.Dt_IndexTextBox)
        Me.Controls.Add(Dt_AntiphonsLabel)
        Me.Controls.Add(Me.Dt_AntiphonsTextBox)
        Me.Controls.Add(Dt_IsozikonLabel)
        Me.Controls.Add(Me.Dt_IsozikonTextBox)
        Me.Controls.Add(Dt_Troparion1Label)
        Me.Controls.Add(Me.Dt_Troparion1TextBox)
        Me.Controls.Add(Dt_Troparion2Label)
        Me.Controls.Add(Me.Dt_Troparion2TextBox)
        Me.Controls.Add(Dt_Troparion3Label)
        Me.Controls.Add(Me.Dt_Troparion3TextBox)
        Me.Controls.Add(Dt_Kondakion1Label)
        Me.Controls.Add(Me.Dt_Kondakion1TextBox)
        Me.Controls.Add(Dt_Kondakion2Label)
        Me.Controls.Add(Me.Dt_Kondakion2TextBox)
        Me.Controls.Add(Dt_TrisagionLabel)
        Me.Controls.Add(Me.Dt_TrisagionTextBox)
        Me.Controls.Add(Dt_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.Dt_Liturgy_EpistleTextBox)
        Me.Controls.Add(Dt_Liturgy_GospelLabel)
        Me.Controls.Add(Me.Dt_Liturgy_GospelTextBox)
        Me.Controls.Add(Dt_HirmosLabel)
        Me.Controls.Add(Me.Dt_HirmosTextBox)
        Me.Controls.Add(Dt_KinonikonLabel)
        Me.Controls.Add(Me.Dt_KinonikonTextBox)
        Me.Controls.Add(Dt_ApolysisLabel)
        Me.Controls.Add(Me.Dt_ApolysisTextBox)
        Me.Controls.Add(Dt_Field1Label)
        Me.Controls.Add(Me.Dt_Field1TextBox)
        Me.Controls.Add(Dt_Field2Label)
        Me.Controls.Add(Me.Dt_Field2TextBox)
        Me.Controls.Add(Dt_Field3Label)
        Me.Controls.Add(Me.Dt_Field3TextBox)
        Me.Controls.Add(T_IndexLabel)
        Me.Controls.Add(Me.T_IndexTextBox)
        Me.Controls.Add(T_ReferenceLabel)
        Me.Controls.Add(Me.T_ReferenceTextBox)
        Me.Controls.Add(T_FeastLabel)
        Me.Controls.Add(Me.T_FeastTextBox)
        Me.Controls.Add(T_ClassLabel)
        Me.Controls.Add(Me.T_ClassTextBox)
        Me.Controls.Add(T_Orthros_GospelLabel)
        Me.Controls.Add(Me.T_Orthros_GospelTextBox)
        Me.Controls.Add(T_Liturgy_TypeLabel)
        Me.Controls.Add(Me.T_Liturgy_TypeTextBox)
        Me.Controls.Add(T_AntiphonsLabel)
        Me.Controls.Add(Me.T_AntiphonsTextBox)
        Me.Controls.Add(T_IsozikonLabel)
        Me.Controls.Add(Me.T_IsozikonTextBox)
        Me.Controls.Add(T_Troparion1Label)
        Me.Controls.Add(Me.T_Troparion1TextBox)
        Me.Controls.Add(T_Troparion2Label)
        Me.Controls.Add(Me.T_Troparion2TextBox)
        Me.Controls.Add(T_Troparion3Label)
        Me.Controls.Add(Me.T_Troparion3TextBox)
        Me.Controls.Add(T_Kondakion1Label)
        Me.Controls.Add(Me.T_Kondakion1TextBox)
        Me.Controls.Add(T_Kondakion2Label)
        Me.Controls.Add(Me.T_Kondakion2TextBox)
        Me.Controls.Add(T_TrisagionLabel)
        Me.Controls.Add(Me.T_TrisagionTextBox)
        Me.Controls.Add(T_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.T_Liturgy_EpistleTextBox)
        Me.Controls.Add(T_Liturgy_GospelLabel)
        Me.Controls.Add(Me.T_Liturgy_GospelTextBox)
        Me.Controls.Add(T_HirmosLabel)
        Me.Controls.Add(Me.T_HirmosTextBox)
        Me.Controls.Add(T_KinonikonLabel)
        Me.Controls.Add(Me.T_KinonikonTextBox)
        Me.Controls.Add(T_Post_CommunionLabel)
        Me.Controls.Add(Me.T_Post_CommunionTextBox)
        Me.Controls.Add(T_ApolysisLabel)
        Me.Controls.Add(Me.T_ApolysisTextBox)
        Me.Controls.Add(T_Special_BlessingsLabel)
        Me.Controls.Add(Me.T_Special_BlessingsTextBox)
        Me.Controls.Add(TvIndexLabel)
        Me.Controls.Add(Me.TvIndexTextBox)
        Me.Controls.Add(TvReading1Label)
        Me.Controls.Add(Me.TvReading1TextBox)
        Me.Controls.Add(TvReading2Label)
        Me.Controls.Add(Me.TvReading2TextBox)
        Me.Controls.Add(TvReading3Label)
        Me.Controls.Add(Me.TvReading3TextBox)
        Me.Controls.Add(TvReading4Label)
        Me.Controls.Add(Me.TvReading4TextBox)
        Me.Controls.Add(TvReading5Label)
        Me.Controls.Add(Me.TvReading5TextBox)
        Me.Controls.Add(TvReading6Label)
        Me.Controls.Add(Me.TvReading6TextBox)
        Me.Controls.Add(TvReading7Label)
        Me.Controls.Add(Me.TvReading7TextBox)
        Me.Controls.Add(TvReading8Label)
        Me.Controls.Add(Me.TvReading8TextBox)
        Me.Controls.Add(TvReading9Label)
        Me.Controls.Add(Me.TvReading9TextBox)
        Me.Controls.Add(Me.TriodionBindingNavigator)
        Me.Controls.Add(Me.TriodionDataGridView)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BASIC_TRIODION"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "T R I O D I O N     D A T A"
        CType(Me.TriodionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedTriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriodionBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TriodionBindingNavigator.ResumeLayout(False)
        Me.TriodionBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TriodionDataGridView As DataGridView
    Friend WithEvents TvIndexTextBox As TextBox
    Friend WithEvents TvReading1TextBox As TextBox
    Friend WithEvents TvReading2TextBox As TextBox
    Friend WithEvents TvReading3TextBox As TextBox
    Friend WithEvents TvReading4TextBox As TextBox
    Friend WithEvents TvReading5TextBox As TextBox
    Friend WithEvents TvReading6TextBox As TextBox
    Friend WithEvents TvReading7TextBox As TextBox
    Friend WithEvents TvReading8TextBox As TextBox
    Friend WithEvents TvReading9TextBox As TextBox
    Friend WithEvents T_IndexTextBox As TextBox
    Friend WithEvents T_ReferenceTextBox As TextBox
    Friend WithEvents T_FeastTextBox As TextBox
    Friend WithEvents T_ClassTextBox As TextBox
    Friend WithEvents T_Orthros_GospelTextBox As TextBox
    Friend WithEvents T_Liturgy_TypeTextBox As TextBox
    Friend WithEvents T_AntiphonsTextBox As TextBox
    Friend WithEvents T_IsozikonTextBox As TextBox
    Friend WithEvents T_Troparion1TextBox As TextBox
    Friend WithEvents T_Troparion2TextBox As TextBox
    Friend WithEvents T_Troparion3TextBox As TextBox
    Friend WithEvents T_Kondakion1TextBox As TextBox
    Friend WithEvents T_Kondakion2TextBox As TextBox
    Friend WithEvents T_TrisagionTextBox As TextBox
    Friend WithEvents T_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents T_Liturgy_GospelTextBox As TextBox
    Friend WithEvents T_HirmosTextBox As TextBox
    Friend WithEvents T_KinonikonTextBox As TextBox
    Friend WithEvents T_Post_CommunionTextBox As TextBox
    Friend WithEvents T_ApolysisTextBox As TextBox
    Friend WithEvents T_Special_BlessingsTextBox As TextBox
    Friend WithEvents Dt_IndexTextBox As TextBox
    Friend WithEvents Dt_AntiphonsTextBox As TextBox
    Friend WithEvents Dt_IsozikonTextBox As TextBox
    Friend WithEvents Dt_Troparion1TextBox As TextBox
    Friend WithEvents Dt_Troparion2TextBox As TextBox
    Friend WithEvents Dt_Troparion3TextBox As TextBox
    Friend WithEvents Dt_Kondakion1TextBox As TextBox
    Friend WithEvents Dt_Kondakion2TextBox As TextBox
    Friend WithEvents Dt_TrisagionTextBox As TextBox
    Friend WithEvents Dt_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents Dt_Liturgy_GospelTextBox As TextBox
    Friend WithEvents Dt_HirmosTextBox As TextBox
    Friend WithEvents Dt_KinonikonTextBox As TextBox
    Friend WithEvents Dt_ApolysisTextBox As TextBox
    Friend WithEvents Dt_Field1TextBox As TextBox
    Friend WithEvents Dt_Field2TextBox As TextBox
    Friend WithEvents Dt_Field3TextBox As TextBox
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents TriodionBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents TriodionBindingNavigator As BindingNavigator
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Typiconc_QualeNorDataSet As PrineTec.typiconc_QualeNorDataSet
    Friend WithEvents TvReadingsBindingSource As BindingSource
    Friend WithEvents TvReadingsTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.TvReadingsTableAdapter
    Friend WithEvents TriodionBindingSource As BindingSource
    Friend WithEvents DetailedTriodionBindingSource As BindingSource
    Friend WithEvents DetailedTriodionTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedTriodionTableAdapter
    Friend WithEvents TriodionTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.TriodionTableAdapter
End Class

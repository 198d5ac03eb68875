Partial Class BUILD_INDEX_BOARD
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SBIdLabel As System.Windows.Forms.Label
        Dim SBMenaionQLabel As System.Windows.Forms.Label
        Dim SBTriodionQLabel As System.Windows.Forms.Label
        Dim SBAfterCrossQLabel As System.Windows.Forms.Label
        Dim SBDayQLabel As System.Windows.Forms.Label
        Dim CBIdLabel As System.Windows.Forms.Label
        Dim CBMenaionQLabel As System.Windows.Forms.Label
        Dim CBTriodionQLabel As System.Windows.Forms.Label
        Dim CBAfterCrossQLabel As System.Windows.Forms.Label
        Dim CBDayQLabel As System.Windows.Forms.Label
        Dim CBTrop1Label As System.Windows.Forms.Label
        Dim CBTrop2Label As System.Windows.Forms.Label
        Dim CBTrop3Label As System.Windows.Forms.Label
        Dim CBTitularLabel As System.Windows.Forms.Label
        Dim CBKondakionLabel As System.Windows.Forms.Label
        Dim CBAntiphonsLabel As System.Windows.Forms.Label
        Dim CBIsodhikonLabel As System.Windows.Forms.Label
        Dim CBTrisagionLabel As System.Windows.Forms.Label
        Dim CBHirmosLabel As System.Windows.Forms.Label
        Dim CBKinonikonLabel As System.Windows.Forms.Label
        Dim CBPostComLabel As System.Windows.Forms.Label
        Dim CBApolysisLabel As System.Windows.Forms.Label
        Dim CBSpecialLabel As System.Windows.Forms.Label
        Dim CBLiturgyLabel As System.Windows.Forms.Label
        Dim CBGMALabel As System.Windows.Forms.Label
        Dim CBOrthrosLabel As System.Windows.Forms.Label
        Dim CBEpistleLabel As System.Windows.Forms.Label
        Dim CBGospelLabel As System.Windows.Forms.Label
        Dim CBEmpty1Label As System.Windows.Forms.Label
        Dim CBEmpty2Label As System.Windows.Forms.Label
        Dim CBEmpty3Label As System.Windows.Forms.Label
        Dim CBEmpty4Label As System.Windows.Forms.Label
        Dim CBEmpty5Label As System.Windows.Forms.Label
        Dim CBEmpty6Label As System.Windows.Forms.Label
        Dim CBEmpty7Label As System.Windows.Forms.Label
        Dim CBEmpty8Label As System.Windows.Forms.Label
        Dim CBEmpty9Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BUILD_INDEX_BOARD))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CheckerBoardBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SBIdTextBox = New System.Windows.Forms.TextBox()
        Me.SBMenaionQTextBox = New System.Windows.Forms.TextBox()
        Me.SBTriodionQTextBox = New System.Windows.Forms.TextBox()
        Me.SBAfterCrossQTextBox = New System.Windows.Forms.TextBox()
        Me.SBDayQTextBox = New System.Windows.Forms.TextBox()
        Me.RemoveFilter = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DayofWeekCB = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DateOfMenaion = New System.Windows.Forms.TextBox()
        Me.CheckerBoardDataGridView = New System.Windows.Forms.DataGridView()
        Me.CBIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBMenaionQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTriodionQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBAfterCrossQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBDayQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBLiturgyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBAntiphonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBIsodhikonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTrop1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTrop2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTrop3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTitularDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBKondakionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBTrisagionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBEpistleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBGospelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBHirmosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBKinonikonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBPostComDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBApolysisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBSpecialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBOrthrosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBEmpty4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBEmpty5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBEmpty6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBEmpty11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBEmpty10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBIdTextBox = New System.Windows.Forms.TextBox()
        Me.CBMenaionQTextBox = New System.Windows.Forms.TextBox()
        Me.CBTriodionQTextBox = New System.Windows.Forms.TextBox()
        Me.CBAfterCrossQTextBox = New System.Windows.Forms.TextBox()
        Me.CBDayQTextBox = New System.Windows.Forms.TextBox()
        Me.CBTrop1TextBox = New System.Windows.Forms.TextBox()
        Me.CBTrop2TextBox = New System.Windows.Forms.TextBox()
        Me.CBTrop3TextBox = New System.Windows.Forms.TextBox()
        Me.CBTitularTextBox = New System.Windows.Forms.TextBox()
        Me.CBKondakionTextBox = New System.Windows.Forms.TextBox()
        Me.CBAntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.CBIsodhikonTextBox = New System.Windows.Forms.TextBox()
        Me.CBTrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.CBHirmosTextBox = New System.Windows.Forms.TextBox()
        Me.CBKinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.CBPostComTextBox = New System.Windows.Forms.TextBox()
        Me.CBApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.CBSpecialTextBox = New System.Windows.Forms.TextBox()
        Me.CBLiturgyTextBox = New System.Windows.Forms.TextBox()
        Me.CBGMATextBox = New System.Windows.Forms.TextBox()
        Me.CBOrthrosTextBox = New System.Windows.Forms.TextBox()
        Me.CBEpistleTextBox = New System.Windows.Forms.TextBox()
        Me.CBGospelTextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty1TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty2TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty3TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty4TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty5TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty6TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty7TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty8TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty9TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty10TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty11TextBox = New System.Windows.Forms.TextBox()
        Me.COPYbtn = New System.Windows.Forms.Button()
        Me.PASTEbtn = New System.Windows.Forms.Button()
        Me.FILL = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.TextToPrint = New System.Windows.Forms.TextBox()
        Me.PRNbtn = New System.Windows.Forms.Button()
        Me.Filterbtn = New System.Windows.Forms.Button()
        Me.FROMm = New System.Windows.Forms.TextBox()
        Me.TOm = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TOt = New System.Windows.Forms.TextBox()
        Me.FROMt = New System.Windows.Forms.TextBox()
        Me.ActualSelection = New System.Windows.Forms.TextBox()
        Me.MClassCombo = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckSymbolsButton = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PENTECOSTARIONSrb = New System.Windows.Forms.RadioButton()
        Me.NoPENTECOSTARIONSrb = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TClassCombo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TriodionFilterBTN = New System.Windows.Forms.Button()
        Me.FILLspecificBTN = New System.Windows.Forms.Button()
        Me.SpecificFIELD = New System.Windows.Forms.ComboBox()
        Me.ToReplacementTXT = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FromTXT = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.NOFilter = New System.Windows.Forms.RadioButton()
        Me.TRIODIONSrb = New System.Windows.Forms.RadioButton()
        Me.NoTRIODIONSrb = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.WITHOUTFASTINGbtn = New System.Windows.Forms.RadioButton()
        Me.WithLentBtn = New System.Windows.Forms.RadioButton()
        Me.CheckerBoardTableAdapter1 = New PrineTec.typiconc_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter()
        SBIdLabel = New System.Windows.Forms.Label()
        SBMenaionQLabel = New System.Windows.Forms.Label()
        SBTriodionQLabel = New System.Windows.Forms.Label()
        SBAfterCrossQLabel = New System.Windows.Forms.Label()
        SBDayQLabel = New System.Windows.Forms.Label()
        CBIdLabel = New System.Windows.Forms.Label()
        CBMenaionQLabel = New System.Windows.Forms.Label()
        CBTriodionQLabel = New System.Windows.Forms.Label()
        CBAfterCrossQLabel = New System.Windows.Forms.Label()
        CBDayQLabel = New System.Windows.Forms.Label()
        CBTrop1Label = New System.Windows.Forms.Label()
        CBTrop2Label = New System.Windows.Forms.Label()
        CBTrop3Label = New System.Windows.Forms.Label()
        CBTitularLabel = New System.Windows.Forms.Label()
        CBKondakionLabel = New System.Windows.Forms.Label()
        CBAntiphonsLabel = New System.Windows.Forms.Label()
        CBIsodhikonLabel = New System.Windows.Forms.Label()
        CBTrisagionLabel = New System.Windows.Forms.Label()
        CBHirmosLabel = New System.Windows.Forms.Label()
        CBKinonikonLabel = New System.Windows.Forms.Label()
        CBPostComLabel = New System.Windows.Forms.Label()
        CBApolysisLabel = New System.Windows.Forms.Label()
        CBSpecialLabel = New System.Windows.Forms.Label()
        CBLiturgyLabel = New System.Windows.Forms.Label()
        CBGMALabel = New System.Windows.Forms.Label()
        CBOrthrosLabel = New System.Windows.Forms.Label()
        CBEpistleLabel = New System.Windows.Forms.Label()
        CBGospelLabel = New System.Windows.Forms.Label()
        CBEmpty1Label = New System.Windows.Forms.Label()
        CBEmpty2Label = New System.Windows.Forms.Label()
        CBEmpty3Label = New System.Windows.Forms.Label()
        CBEmpty4Label = New System.Windows.Forms.Label()
        CBEmpty5Label = New System.Windows.Forms.Label()
        CBEmpty6Label = New System.Windows.Forms.Label()
        CBEmpty7Label = New System.Windows.Forms.Label()
        CBEmpty8Label = New System.Windows.Forms.Label()
        CBEmpty9Label = New System.Windows.Forms.Label()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.CheckerBoardBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckerBoardDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'SBIdLabel
        '
        SBIdLabel.AutoSize = True
        SBIdLabel.Location = New System.Drawing.Point(108, 49)
        SBIdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SBIdLabel.Name = "SBIdLabel"
        SBIdLabel.Size = New System.Drawing.Size(26, 20)
        SBIdLabel.TabIndex = 71
        SBIdLabel.Text = "ID"
        '
        'SBMenaionQLabel
        '
        SBMenaionQLabel.AutoSize = True
        SBMenaionQLabel.Location = New System.Drawing.Point(48, 76)
        SBMenaionQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SBMenaionQLabel.Name = "SBMenaionQLabel"
        SBMenaionQLabel.Size = New System.Drawing.Size(83, 20)
        SBMenaionQLabel.TabIndex = 73
        SBMenaionQLabel.Text = "MENAION"
        '
        'SBTriodionQLabel
        '
        SBTriodionQLabel.AutoSize = True
        SBTriodionQLabel.Location = New System.Drawing.Point(12, 102)
        SBTriodionQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SBTriodionQLabel.Name = "SBTriodionQLabel"
        SBTriodionQLabel.Size = New System.Drawing.Size(115, 20)
        SBTriodionQLabel.TabIndex = 75
        SBTriodionQLabel.Text = "TRIOD/PENTE"
        '
        'SBAfterCrossQLabel
        '
        SBAfterCrossQLabel.AutoSize = True
        SBAfterCrossQLabel.Location = New System.Drawing.Point(7, 128)
        SBAfterCrossQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SBAfterCrossQLabel.Name = "SBAfterCrossQLabel"
        SBAfterCrossQLabel.Size = New System.Drawing.Size(123, 20)
        SBAfterCrossQLabel.TabIndex = 77
        SBAfterCrossQLabel.Text = "AFTER CROSS"
        '
        'SBDayQLabel
        '
        SBDayQLabel.AutoSize = True
        SBDayQLabel.Location = New System.Drawing.Point(90, 155)
        SBDayQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SBDayQLabel.Name = "SBDayQLabel"
        SBDayQLabel.Size = New System.Drawing.Size(43, 20)
        SBDayQLabel.TabIndex = 79
        SBDayQLabel.Text = "DAY"
        '
        'CBIdLabel
        '
        CBIdLabel.AutoSize = True
        CBIdLabel.Location = New System.Drawing.Point(599, 116)
        CBIdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBIdLabel.Name = "CBIdLabel"
        CBIdLabel.Size = New System.Drawing.Size(49, 20)
        CBIdLabel.TabIndex = 437
        CBIdLabel.Text = "CBId:"
        '
        'CBMenaionQLabel
        '
        CBMenaionQLabel.AutoSize = True
        CBMenaionQLabel.Location = New System.Drawing.Point(529, 150)
        CBMenaionQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBMenaionQLabel.Name = "CBMenaionQLabel"
        CBMenaionQLabel.Size = New System.Drawing.Size(112, 20)
        CBMenaionQLabel.TabIndex = 439
        CBMenaionQLabel.Text = "CBMenaion Q:"
        '
        'CBTriodionQLabel
        '
        CBTriodionQLabel.AutoSize = True
        CBTriodionQLabel.Location = New System.Drawing.Point(532, 184)
        CBTriodionQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTriodionQLabel.Name = "CBTriodionQLabel"
        CBTriodionQLabel.Size = New System.Drawing.Size(107, 20)
        CBTriodionQLabel.TabIndex = 441
        CBTriodionQLabel.Text = "CBTriodion Q:"
        '
        'CBAfterCrossQLabel
        '
        CBAfterCrossQLabel.AutoSize = True
        CBAfterCrossQLabel.Location = New System.Drawing.Point(510, 217)
        CBAfterCrossQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBAfterCrossQLabel.Name = "CBAfterCrossQLabel"
        CBAfterCrossQLabel.Size = New System.Drawing.Size(131, 20)
        CBAfterCrossQLabel.TabIndex = 443
        CBAfterCrossQLabel.Text = "CBAfter Cross Q:"
        '
        'CBDayQLabel
        '
        CBDayQLabel.AutoSize = True
        CBDayQLabel.Location = New System.Drawing.Point(564, 251)
        CBDayQLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBDayQLabel.Name = "CBDayQLabel"
        CBDayQLabel.Size = New System.Drawing.Size(79, 20)
        CBDayQLabel.TabIndex = 445
        CBDayQLabel.Text = "CBDay Q:"
        '
        'CBTrop1Label
        '
        CBTrop1Label.AutoSize = True
        CBTrop1Label.Location = New System.Drawing.Point(176, 446)
        CBTrop1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrop1Label.Name = "CBTrop1Label"
        CBTrop1Label.Size = New System.Drawing.Size(54, 20)
        CBTrop1Label.TabIndex = 447
        CBTrop1Label.Text = "Trop1:"
        '
        'CBTrop2Label
        '
        CBTrop2Label.AutoSize = True
        CBTrop2Label.Location = New System.Drawing.Point(176, 473)
        CBTrop2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrop2Label.Name = "CBTrop2Label"
        CBTrop2Label.Size = New System.Drawing.Size(54, 20)
        CBTrop2Label.TabIndex = 449
        CBTrop2Label.Text = "Trop2:"
        '
        'CBTrop3Label
        '
        CBTrop3Label.AutoSize = True
        CBTrop3Label.Location = New System.Drawing.Point(176, 499)
        CBTrop3Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrop3Label.Name = "CBTrop3Label"
        CBTrop3Label.Size = New System.Drawing.Size(54, 20)
        CBTrop3Label.TabIndex = 451
        CBTrop3Label.Text = "Trop3:"
        '
        'CBTitularLabel
        '
        CBTitularLabel.AutoSize = True
        CBTitularLabel.Location = New System.Drawing.Point(174, 526)
        CBTitularLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTitularLabel.Name = "CBTitularLabel"
        CBTitularLabel.Size = New System.Drawing.Size(56, 20)
        CBTitularLabel.TabIndex = 453
        CBTitularLabel.Text = "Titular:"
        '
        'CBKondakionLabel
        '
        CBKondakionLabel.AutoSize = True
        CBKondakionLabel.Location = New System.Drawing.Point(142, 552)
        CBKondakionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBKondakionLabel.Name = "CBKondakionLabel"
        CBKondakionLabel.Size = New System.Drawing.Size(88, 20)
        CBKondakionLabel.TabIndex = 455
        CBKondakionLabel.Text = "Kondakion:"
        '
        'CBAntiphonsLabel
        '
        CBAntiphonsLabel.AutoSize = True
        CBAntiphonsLabel.Location = New System.Drawing.Point(146, 382)
        CBAntiphonsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBAntiphonsLabel.Name = "CBAntiphonsLabel"
        CBAntiphonsLabel.Size = New System.Drawing.Size(85, 20)
        CBAntiphonsLabel.TabIndex = 457
        CBAntiphonsLabel.Text = "Antiphons:"
        '
        'CBIsodhikonLabel
        '
        CBIsodhikonLabel.AutoSize = True
        CBIsodhikonLabel.Location = New System.Drawing.Point(150, 408)
        CBIsodhikonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBIsodhikonLabel.Name = "CBIsodhikonLabel"
        CBIsodhikonLabel.Size = New System.Drawing.Size(82, 20)
        CBIsodhikonLabel.TabIndex = 459
        CBIsodhikonLabel.Text = "Isodhikon:"
        '
        'CBTrisagionLabel
        '
        CBTrisagionLabel.AutoSize = True
        CBTrisagionLabel.Location = New System.Drawing.Point(151, 590)
        CBTrisagionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrisagionLabel.Name = "CBTrisagionLabel"
        CBTrisagionLabel.Size = New System.Drawing.Size(77, 20)
        CBTrisagionLabel.TabIndex = 461
        CBTrisagionLabel.Text = "Trisagion:"
        '
        'CBHirmosLabel
        '
        CBHirmosLabel.AutoSize = True
        CBHirmosLabel.Location = New System.Drawing.Point(169, 720)
        CBHirmosLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBHirmosLabel.Name = "CBHirmosLabel"
        CBHirmosLabel.Size = New System.Drawing.Size(63, 20)
        CBHirmosLabel.TabIndex = 463
        CBHirmosLabel.Text = "Hirmos:"
        '
        'CBKinonikonLabel
        '
        CBKinonikonLabel.AutoSize = True
        CBKinonikonLabel.Location = New System.Drawing.Point(148, 746)
        CBKinonikonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBKinonikonLabel.Name = "CBKinonikonLabel"
        CBKinonikonLabel.Size = New System.Drawing.Size(82, 20)
        CBKinonikonLabel.TabIndex = 465
        CBKinonikonLabel.Text = "Kinonikon:"
        '
        'CBPostComLabel
        '
        CBPostComLabel.AutoSize = True
        CBPostComLabel.Location = New System.Drawing.Point(150, 773)
        CBPostComLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBPostComLabel.Name = "CBPostComLabel"
        CBPostComLabel.Size = New System.Drawing.Size(82, 20)
        CBPostComLabel.TabIndex = 467
        CBPostComLabel.Text = "Post Com:"
        '
        'CBApolysisLabel
        '
        CBApolysisLabel.AutoSize = True
        CBApolysisLabel.Location = New System.Drawing.Point(160, 799)
        CBApolysisLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBApolysisLabel.Name = "CBApolysisLabel"
        CBApolysisLabel.Size = New System.Drawing.Size(71, 20)
        CBApolysisLabel.TabIndex = 469
        CBApolysisLabel.Text = "Apolysis:"
        '
        'CBSpecialLabel
        '
        CBSpecialLabel.AutoSize = True
        CBSpecialLabel.Location = New System.Drawing.Point(167, 826)
        CBSpecialLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBSpecialLabel.Name = "CBSpecialLabel"
        CBSpecialLabel.Size = New System.Drawing.Size(65, 20)
        CBSpecialLabel.TabIndex = 471
        CBSpecialLabel.Text = "Special:"
        '
        'CBLiturgyLabel
        '
        CBLiturgyLabel.AutoSize = True
        CBLiturgyLabel.Location = New System.Drawing.Point(170, 864)
        CBLiturgyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBLiturgyLabel.Name = "CBLiturgyLabel"
        CBLiturgyLabel.Size = New System.Drawing.Size(60, 20)
        CBLiturgyLabel.TabIndex = 473
        CBLiturgyLabel.Text = "Liturgy:"
        '
        'CBGMALabel
        '
        CBGMALabel.AutoSize = True
        CBGMALabel.Location = New System.Drawing.Point(575, 289)
        CBGMALabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBGMALabel.Name = "CBGMALabel"
        CBGMALabel.Size = New System.Drawing.Size(72, 20)
        CBGMALabel.TabIndex = 475
        CBGMALabel.Text = "CBGMA:"
        '
        'CBOrthrosLabel
        '
        CBOrthrosLabel.AutoSize = True
        CBOrthrosLabel.Location = New System.Drawing.Point(164, 629)
        CBOrthrosLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBOrthrosLabel.Name = "CBOrthrosLabel"
        CBOrthrosLabel.Size = New System.Drawing.Size(66, 20)
        CBOrthrosLabel.TabIndex = 477
        CBOrthrosLabel.Text = "Orthros:"
        '
        'CBEpistleLabel
        '
        CBEpistleLabel.AutoSize = True
        CBEpistleLabel.Location = New System.Drawing.Point(172, 655)
        CBEpistleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEpistleLabel.Name = "CBEpistleLabel"
        CBEpistleLabel.Size = New System.Drawing.Size(61, 20)
        CBEpistleLabel.TabIndex = 479
        CBEpistleLabel.Text = "Epistle:"
        '
        'CBGospelLabel
        '
        CBGospelLabel.AutoSize = True
        CBGospelLabel.Location = New System.Drawing.Point(168, 682)
        CBGospelLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBGospelLabel.Name = "CBGospelLabel"
        CBGospelLabel.Size = New System.Drawing.Size(64, 20)
        CBGospelLabel.TabIndex = 481
        CBGospelLabel.Text = "Gospel:"
        '
        'CBEmpty1Label
        '
        CBEmpty1Label.AutoSize = True
        CBEmpty1Label.Location = New System.Drawing.Point(553, 359)
        CBEmpty1Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty1Label.Name = "CBEmpty1Label"
        CBEmpty1Label.Size = New System.Drawing.Size(89, 20)
        CBEmpty1Label.TabIndex = 483
        CBEmpty1Label.Text = "CBEmpty1:"
        '
        'CBEmpty2Label
        '
        CBEmpty2Label.AutoSize = True
        CBEmpty2Label.Location = New System.Drawing.Point(553, 385)
        CBEmpty2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty2Label.Name = "CBEmpty2Label"
        CBEmpty2Label.Size = New System.Drawing.Size(89, 20)
        CBEmpty2Label.TabIndex = 485
        CBEmpty2Label.Text = "CBEmpty2:"
        '
        'CBEmpty3Label
        '
        CBEmpty3Label.AutoSize = True
        CBEmpty3Label.Location = New System.Drawing.Point(77, 917)
        CBEmpty3Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty3Label.Name = "CBEmpty3Label"
        CBEmpty3Label.Size = New System.Drawing.Size(148, 20)
        CBEmpty3Label.TabIndex = 487
        CBEmpty3Label.Text = "Liturgical Readings:"
        '
        'CBEmpty4Label
        '
        CBEmpty4Label.AccessibleRole = System.Windows.Forms.AccessibleRole.Alert
        CBEmpty4Label.AutoSize = True
        CBEmpty4Label.Location = New System.Drawing.Point(163, 290)
        CBEmpty4Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty4Label.Name = "CBEmpty4Label"
        CBEmpty4Label.Size = New System.Drawing.Size(69, 20)
        CBEmpty4Label.TabIndex = 489
        CBEmpty4Label.Text = "COLOR:"
        '
        'CBEmpty5Label
        '
        CBEmpty5Label.AutoSize = True
        CBEmpty5Label.Location = New System.Drawing.Point(126, 317)
        CBEmpty5Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty5Label.Name = "CBEmpty5Label"
        CBEmpty5Label.Size = New System.Drawing.Size(106, 20)
        CBEmpty5Label.TabIndex = 491
        CBEmpty5Label.Text = "UPPER BOX:"
        '
        'CBEmpty6Label
        '
        CBEmpty6Label.AutoSize = True
        CBEmpty6Label.Location = New System.Drawing.Point(110, 343)
        CBEmpty6Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty6Label.Name = "CBEmpty6Label"
        CBEmpty6Label.Size = New System.Drawing.Size(117, 20)
        CBEmpty6Label.TabIndex = 493
        CBEmpty6Label.Text = "BOTTOM BOX:"
        '
        'CBEmpty7Label
        '
        CBEmpty7Label.AutoSize = True
        CBEmpty7Label.Location = New System.Drawing.Point(553, 438)
        CBEmpty7Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty7Label.Name = "CBEmpty7Label"
        CBEmpty7Label.Size = New System.Drawing.Size(89, 20)
        CBEmpty7Label.TabIndex = 495
        CBEmpty7Label.Text = "CBEmpty7:"
        '
        'CBEmpty8Label
        '
        CBEmpty8Label.AutoSize = True
        CBEmpty8Label.Location = New System.Drawing.Point(553, 464)
        CBEmpty8Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty8Label.Name = "CBEmpty8Label"
        CBEmpty8Label.Size = New System.Drawing.Size(89, 20)
        CBEmpty8Label.TabIndex = 497
        CBEmpty8Label.Text = "CBEmpty8:"
        '
        'CBEmpty9Label
        '
        CBEmpty9Label.AutoSize = True
        CBEmpty9Label.Location = New System.Drawing.Point(149, 890)
        CBEmpty9Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEmpty9Label.Name = "CBEmpty9Label"
        CBEmpty9Label.Size = New System.Drawing.Size(81, 20)
        CBEmpty9Label.TabIndex = 499
        CBEmpty9Label.Text = "Aliturgical:"
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.BindingSource = Me.CheckerBoardBindingSource1
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.ToolStripSeparator3, Me.ToolStripSeparator4, Me.ToolStripSeparator5, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripTextBox1, Me.ToolStripSeparator6})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(1924, 31)
        Me.BindingNavigator.TabIndex = 0
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'CheckerBoardBindingSource1
        '
        Me.CheckerBoardBindingSource1.DataMember = "CheckerBoard"
        Me.CheckerBoardBindingSource1.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(54, 26)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(34, 26)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(34, 26)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(34, 26)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(59, 31)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(34, 26)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(34, 26)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(119, 31)
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 31)
        '
        'SBIdTextBox
        '
        Me.SBIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SBIdTextBox.Location = New System.Drawing.Point(145, 46)
        Me.SBIdTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SBIdTextBox.Name = "SBIdTextBox"
        Me.SBIdTextBox.ReadOnly = True
        Me.SBIdTextBox.Size = New System.Drawing.Size(51, 26)
        Me.SBIdTextBox.TabIndex = 72
        Me.SBIdTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SBMenaionQTextBox
        '
        Me.SBMenaionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBMenaionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SBMenaionQTextBox.Location = New System.Drawing.Point(145, 72)
        Me.SBMenaionQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SBMenaionQTextBox.Name = "SBMenaionQTextBox"
        Me.SBMenaionQTextBox.ReadOnly = True
        Me.SBMenaionQTextBox.Size = New System.Drawing.Size(51, 26)
        Me.SBMenaionQTextBox.TabIndex = 74
        Me.SBMenaionQTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SBTriodionQTextBox
        '
        Me.SBTriodionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTriodionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SBTriodionQTextBox.Location = New System.Drawing.Point(145, 98)
        Me.SBTriodionQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SBTriodionQTextBox.Name = "SBTriodionQTextBox"
        Me.SBTriodionQTextBox.ReadOnly = True
        Me.SBTriodionQTextBox.Size = New System.Drawing.Size(51, 26)
        Me.SBTriodionQTextBox.TabIndex = 76
        Me.SBTriodionQTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SBAfterCrossQTextBox
        '
        Me.SBAfterCrossQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBAfterCrossQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SBAfterCrossQTextBox.Location = New System.Drawing.Point(145, 125)
        Me.SBAfterCrossQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SBAfterCrossQTextBox.Name = "SBAfterCrossQTextBox"
        Me.SBAfterCrossQTextBox.ReadOnly = True
        Me.SBAfterCrossQTextBox.Size = New System.Drawing.Size(51, 26)
        Me.SBAfterCrossQTextBox.TabIndex = 78
        Me.SBAfterCrossQTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SBDayQTextBox
        '
        Me.SBDayQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBDayQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SBDayQTextBox.Location = New System.Drawing.Point(145, 151)
        Me.SBDayQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SBDayQTextBox.Name = "SBDayQTextBox"
        Me.SBDayQTextBox.ReadOnly = True
        Me.SBDayQTextBox.Size = New System.Drawing.Size(51, 26)
        Me.SBDayQTextBox.TabIndex = 80
        Me.SBDayQTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RemoveFilter
        '
        Me.RemoveFilter.Location = New System.Drawing.Point(17, 857)
        Me.RemoveFilter.Margin = New System.Windows.Forms.Padding(4)
        Me.RemoveFilter.Name = "RemoveFilter"
        Me.RemoveFilter.Size = New System.Drawing.Size(1801, 37)
        Me.RemoveFilter.TabIndex = 142
        Me.RemoveFilter.Text = "R E M O V E   A L L   F I L T E R"
        Me.RemoveFilter.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(515, 43)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 331
        Me.Label2.Text = "DAY OF WEEK"
        '
        'DayofWeekCB
        '
        Me.DayofWeekCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayofWeekCB.FormattingEnabled = True
        Me.DayofWeekCB.Items.AddRange(New Object() {"SUNDAY", "MONDAY", "TUESDAY", "WEDNESDAY", "THURSDAY", "FRIDAY", "SATURDAY", "MONDAY - FRIDAY", "MONDAY - SATURDAY", "MONDAY - SUNDAY"})
        Me.DayofWeekCB.Location = New System.Drawing.Point(474, 67)
        Me.DayofWeekCB.Margin = New System.Windows.Forms.Padding(4)
        Me.DayofWeekCB.MaxDropDownItems = 7
        Me.DayofWeekCB.Name = "DayofWeekCB"
        Me.DayofWeekCB.Size = New System.Drawing.Size(203, 28)
        Me.DayofWeekCB.TabIndex = 330
        '
        'DateOfMenaion
        '
        Me.DateOfMenaion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DateOfMenaion.ForeColor = System.Drawing.Color.Maroon
        Me.DateOfMenaion.Location = New System.Drawing.Point(251, 77)
        Me.DateOfMenaion.Margin = New System.Windows.Forms.Padding(4)
        Me.DateOfMenaion.Name = "DateOfMenaion"
        Me.DateOfMenaion.ReadOnly = True
        Me.DateOfMenaion.Size = New System.Drawing.Size(120, 19)
        Me.DateOfMenaion.TabIndex = 354
        Me.DateOfMenaion.Text = "Menaion Date"
        Me.DateOfMenaion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckerBoardDataGridView
        '
        Me.CheckerBoardDataGridView.AllowUserToAddRows = False
        Me.CheckerBoardDataGridView.AllowUserToDeleteRows = False
        Me.CheckerBoardDataGridView.AllowUserToResizeColumns = False
        Me.CheckerBoardDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.CheckerBoardDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.CheckerBoardDataGridView.AutoGenerateColumns = False
        Me.CheckerBoardDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.CheckerBoardDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CheckerBoardDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.CheckerBoardDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CheckerBoardDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CBIdDataGridViewTextBoxColumn, Me.CBMenaionQDataGridViewTextBoxColumn, Me.CBTriodionQDataGridViewTextBoxColumn, Me.CBAfterCrossQDataGridViewTextBoxColumn, Me.CBDayQDataGridViewTextBoxColumn, Me.CBLiturgyDataGridViewTextBoxColumn, Me.CBAntiphonsDataGridViewTextBoxColumn, Me.CBIsodhikonDataGridViewTextBoxColumn, Me.CBTrop1DataGridViewTextBoxColumn, Me.CBTrop2DataGridViewTextBoxColumn, Me.CBTrop3DataGridViewTextBoxColumn, Me.CBTitularDataGridViewTextBoxColumn, Me.CBKondakionDataGridViewTextBoxColumn, Me.CBTrisagionDataGridViewTextBoxColumn, Me.CBEpistleDataGridViewTextBoxColumn, Me.CBGospelDataGridViewTextBoxColumn, Me.CBHirmosDataGridViewTextBoxColumn, Me.CBKinonikonDataGridViewTextBoxColumn, Me.CBPostComDataGridViewTextBoxColumn, Me.CBApolysisDataGridViewTextBoxColumn, Me.CBSpecialDataGridViewTextBoxColumn, Me.CBOrthrosDataGridViewTextBoxColumn, Me.CBEmpty4DataGridViewTextBoxColumn, Me.CBEmpty5DataGridViewTextBoxColumn, Me.CBEmpty6DataGridViewTextBoxColumn, Me.CBEmpty11DataGridViewTextBoxColumn, Me.CBEmpty10DataGridViewTextBoxColumn})
        Me.CheckerBoardDataGridView.DataSource = Me.CheckerBoardBindingSource1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CheckerBoardDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.CheckerBoardDataGridView.Location = New System.Drawing.Point(17, 43)
        Me.CheckerBoardDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckerBoardDataGridView.Name = "CheckerBoardDataGridView"
        Me.CheckerBoardDataGridView.RowHeadersVisible = False
        Me.CheckerBoardDataGridView.RowHeadersWidth = 51
        Me.CheckerBoardDataGridView.RowTemplate.Height = 24
        Me.CheckerBoardDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CheckerBoardDataGridView.Size = New System.Drawing.Size(1801, 797)
        Me.CheckerBoardDataGridView.TabIndex = 436
        '
        'CBIdDataGridViewTextBoxColumn
        '
        Me.CBIdDataGridViewTextBoxColumn.DataPropertyName = "CBId"
        Me.CBIdDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.CBIdDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBIdDataGridViewTextBoxColumn.Name = "CBIdDataGridViewTextBoxColumn"
        Me.CBIdDataGridViewTextBoxColumn.Width = 50
        '
        'CBMenaionQDataGridViewTextBoxColumn
        '
        Me.CBMenaionQDataGridViewTextBoxColumn.DataPropertyName = "CBMenaionQ"
        Me.CBMenaionQDataGridViewTextBoxColumn.HeaderText = "M_Q"
        Me.CBMenaionQDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBMenaionQDataGridViewTextBoxColumn.Name = "CBMenaionQDataGridViewTextBoxColumn"
        Me.CBMenaionQDataGridViewTextBoxColumn.Width = 50
        '
        'CBTriodionQDataGridViewTextBoxColumn
        '
        Me.CBTriodionQDataGridViewTextBoxColumn.DataPropertyName = "CBTriodionQ"
        Me.CBTriodionQDataGridViewTextBoxColumn.HeaderText = "T_Q"
        Me.CBTriodionQDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBTriodionQDataGridViewTextBoxColumn.Name = "CBTriodionQDataGridViewTextBoxColumn"
        Me.CBTriodionQDataGridViewTextBoxColumn.Width = 50
        '
        'CBAfterCrossQDataGridViewTextBoxColumn
        '
        Me.CBAfterCrossQDataGridViewTextBoxColumn.DataPropertyName = "CBAfterCrossQ"
        Me.CBAfterCrossQDataGridViewTextBoxColumn.HeaderText = "AC_Q"
        Me.CBAfterCrossQDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBAfterCrossQDataGridViewTextBoxColumn.Name = "CBAfterCrossQDataGridViewTextBoxColumn"
        Me.CBAfterCrossQDataGridViewTextBoxColumn.Width = 50
        '
        'CBDayQDataGridViewTextBoxColumn
        '
        Me.CBDayQDataGridViewTextBoxColumn.DataPropertyName = "CBDayQ"
        Me.CBDayQDataGridViewTextBoxColumn.HeaderText = "Day_Q"
        Me.CBDayQDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBDayQDataGridViewTextBoxColumn.Name = "CBDayQDataGridViewTextBoxColumn"
        Me.CBDayQDataGridViewTextBoxColumn.Width = 50
        '
        'CBLiturgyDataGridViewTextBoxColumn
        '
        Me.CBLiturgyDataGridViewTextBoxColumn.DataPropertyName = "CBLiturgy"
        Me.CBLiturgyDataGridViewTextBoxColumn.HeaderText = "Lit"
        Me.CBLiturgyDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBLiturgyDataGridViewTextBoxColumn.Name = "CBLiturgyDataGridViewTextBoxColumn"
        Me.CBLiturgyDataGridViewTextBoxColumn.Width = 40
        '
        'CBAntiphonsDataGridViewTextBoxColumn
        '
        Me.CBAntiphonsDataGridViewTextBoxColumn.DataPropertyName = "CBAntiphons"
        Me.CBAntiphonsDataGridViewTextBoxColumn.HeaderText = "Antph"
        Me.CBAntiphonsDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBAntiphonsDataGridViewTextBoxColumn.Name = "CBAntiphonsDataGridViewTextBoxColumn"
        Me.CBAntiphonsDataGridViewTextBoxColumn.Width = 45
        '
        'CBIsodhikonDataGridViewTextBoxColumn
        '
        Me.CBIsodhikonDataGridViewTextBoxColumn.DataPropertyName = "CBIsodhikon"
        Me.CBIsodhikonDataGridViewTextBoxColumn.HeaderText = "Isdhk"
        Me.CBIsodhikonDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBIsodhikonDataGridViewTextBoxColumn.Name = "CBIsodhikonDataGridViewTextBoxColumn"
        Me.CBIsodhikonDataGridViewTextBoxColumn.Width = 50
        '
        'CBTrop1DataGridViewTextBoxColumn
        '
        Me.CBTrop1DataGridViewTextBoxColumn.DataPropertyName = "CBTrop1"
        Me.CBTrop1DataGridViewTextBoxColumn.HeaderText = "Trop1"
        Me.CBTrop1DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBTrop1DataGridViewTextBoxColumn.Name = "CBTrop1DataGridViewTextBoxColumn"
        Me.CBTrop1DataGridViewTextBoxColumn.Width = 40
        '
        'CBTrop2DataGridViewTextBoxColumn
        '
        Me.CBTrop2DataGridViewTextBoxColumn.DataPropertyName = "CBTrop2"
        Me.CBTrop2DataGridViewTextBoxColumn.HeaderText = "Trop2"
        Me.CBTrop2DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBTrop2DataGridViewTextBoxColumn.Name = "CBTrop2DataGridViewTextBoxColumn"
        Me.CBTrop2DataGridViewTextBoxColumn.Width = 40
        '
        'CBTrop3DataGridViewTextBoxColumn
        '
        Me.CBTrop3DataGridViewTextBoxColumn.DataPropertyName = "CBTrop3"
        Me.CBTrop3DataGridViewTextBoxColumn.HeaderText = "Trop3"
        Me.CBTrop3DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBTrop3DataGridViewTextBoxColumn.Name = "CBTrop3DataGridViewTextBoxColumn"
        Me.CBTrop3DataGridViewTextBoxColumn.Width = 40
        '
        'CBTitularDataGridViewTextBoxColumn
        '
        Me.CBTitularDataGridViewTextBoxColumn.DataPropertyName = "CBTitular"
        Me.CBTitularDataGridViewTextBoxColumn.HeaderText = "Titul"
        Me.CBTitularDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBTitularDataGridViewTextBoxColumn.Name = "CBTitularDataGridViewTextBoxColumn"
        Me.CBTitularDataGridViewTextBoxColumn.Width = 40
        '
        'CBKondakionDataGridViewTextBoxColumn
        '
        Me.CBKondakionDataGridViewTextBoxColumn.DataPropertyName = "CBKondakion"
        Me.CBKondakionDataGridViewTextBoxColumn.HeaderText = "Kond"
        Me.CBKondakionDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBKondakionDataGridViewTextBoxColumn.Name = "CBKondakionDataGridViewTextBoxColumn"
        Me.CBKondakionDataGridViewTextBoxColumn.Width = 40
        '
        'CBTrisagionDataGridViewTextBoxColumn
        '
        Me.CBTrisagionDataGridViewTextBoxColumn.DataPropertyName = "CBTrisagion"
        Me.CBTrisagionDataGridViewTextBoxColumn.HeaderText = "Tris"
        Me.CBTrisagionDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBTrisagionDataGridViewTextBoxColumn.Name = "CBTrisagionDataGridViewTextBoxColumn"
        Me.CBTrisagionDataGridViewTextBoxColumn.Width = 50
        '
        'CBEpistleDataGridViewTextBoxColumn
        '
        Me.CBEpistleDataGridViewTextBoxColumn.DataPropertyName = "CBEpistle"
        Me.CBEpistleDataGridViewTextBoxColumn.HeaderText = "Epstl"
        Me.CBEpistleDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBEpistleDataGridViewTextBoxColumn.Name = "CBEpistleDataGridViewTextBoxColumn"
        Me.CBEpistleDataGridViewTextBoxColumn.Width = 50
        '
        'CBGospelDataGridViewTextBoxColumn
        '
        Me.CBGospelDataGridViewTextBoxColumn.DataPropertyName = "CBGospel"
        Me.CBGospelDataGridViewTextBoxColumn.HeaderText = "Gspl"
        Me.CBGospelDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBGospelDataGridViewTextBoxColumn.Name = "CBGospelDataGridViewTextBoxColumn"
        Me.CBGospelDataGridViewTextBoxColumn.Width = 50
        '
        'CBHirmosDataGridViewTextBoxColumn
        '
        Me.CBHirmosDataGridViewTextBoxColumn.DataPropertyName = "CBHirmos"
        Me.CBHirmosDataGridViewTextBoxColumn.HeaderText = "Hrms"
        Me.CBHirmosDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBHirmosDataGridViewTextBoxColumn.Name = "CBHirmosDataGridViewTextBoxColumn"
        Me.CBHirmosDataGridViewTextBoxColumn.Width = 45
        '
        'CBKinonikonDataGridViewTextBoxColumn
        '
        Me.CBKinonikonDataGridViewTextBoxColumn.DataPropertyName = "CBKinonikon"
        Me.CBKinonikonDataGridViewTextBoxColumn.HeaderText = "Kino"
        Me.CBKinonikonDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBKinonikonDataGridViewTextBoxColumn.Name = "CBKinonikonDataGridViewTextBoxColumn"
        Me.CBKinonikonDataGridViewTextBoxColumn.Width = 50
        '
        'CBPostComDataGridViewTextBoxColumn
        '
        Me.CBPostComDataGridViewTextBoxColumn.DataPropertyName = "CBPostCom"
        Me.CBPostComDataGridViewTextBoxColumn.HeaderText = "P_Com"
        Me.CBPostComDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBPostComDataGridViewTextBoxColumn.Name = "CBPostComDataGridViewTextBoxColumn"
        Me.CBPostComDataGridViewTextBoxColumn.Width = 50
        '
        'CBApolysisDataGridViewTextBoxColumn
        '
        Me.CBApolysisDataGridViewTextBoxColumn.DataPropertyName = "CBApolysis"
        Me.CBApolysisDataGridViewTextBoxColumn.HeaderText = "Apo"
        Me.CBApolysisDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBApolysisDataGridViewTextBoxColumn.Name = "CBApolysisDataGridViewTextBoxColumn"
        Me.CBApolysisDataGridViewTextBoxColumn.Width = 40
        '
        'CBSpecialDataGridViewTextBoxColumn
        '
        Me.CBSpecialDataGridViewTextBoxColumn.DataPropertyName = "CBSpecial"
        Me.CBSpecialDataGridViewTextBoxColumn.HeaderText = "Spcl"
        Me.CBSpecialDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBSpecialDataGridViewTextBoxColumn.Name = "CBSpecialDataGridViewTextBoxColumn"
        Me.CBSpecialDataGridViewTextBoxColumn.Width = 40
        '
        'CBOrthrosDataGridViewTextBoxColumn
        '
        Me.CBOrthrosDataGridViewTextBoxColumn.DataPropertyName = "CBOrthros"
        Me.CBOrthrosDataGridViewTextBoxColumn.HeaderText = "Orthrs"
        Me.CBOrthrosDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBOrthrosDataGridViewTextBoxColumn.Name = "CBOrthrosDataGridViewTextBoxColumn"
        Me.CBOrthrosDataGridViewTextBoxColumn.Width = 50
        '
        'CBEmpty4DataGridViewTextBoxColumn
        '
        Me.CBEmpty4DataGridViewTextBoxColumn.DataPropertyName = "CBEmpty4"
        Me.CBEmpty4DataGridViewTextBoxColumn.HeaderText = "Colr"
        Me.CBEmpty4DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBEmpty4DataGridViewTextBoxColumn.Name = "CBEmpty4DataGridViewTextBoxColumn"
        Me.CBEmpty4DataGridViewTextBoxColumn.Width = 20
        '
        'CBEmpty5DataGridViewTextBoxColumn
        '
        Me.CBEmpty5DataGridViewTextBoxColumn.DataPropertyName = "CBEmpty5"
        Me.CBEmpty5DataGridViewTextBoxColumn.HeaderText = "Bx_U"
        Me.CBEmpty5DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBEmpty5DataGridViewTextBoxColumn.Name = "CBEmpty5DataGridViewTextBoxColumn"
        Me.CBEmpty5DataGridViewTextBoxColumn.Width = 40
        '
        'CBEmpty6DataGridViewTextBoxColumn
        '
        Me.CBEmpty6DataGridViewTextBoxColumn.DataPropertyName = "CBEmpty6"
        Me.CBEmpty6DataGridViewTextBoxColumn.HeaderText = "Bx_B"
        Me.CBEmpty6DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBEmpty6DataGridViewTextBoxColumn.Name = "CBEmpty6DataGridViewTextBoxColumn"
        Me.CBEmpty6DataGridViewTextBoxColumn.Width = 40
        '
        'CBEmpty11DataGridViewTextBoxColumn
        '
        Me.CBEmpty11DataGridViewTextBoxColumn.DataPropertyName = "CBEmpty11"
        Me.CBEmpty11DataGridViewTextBoxColumn.HeaderText = "M_Cls"
        Me.CBEmpty11DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBEmpty11DataGridViewTextBoxColumn.Name = "CBEmpty11DataGridViewTextBoxColumn"
        Me.CBEmpty11DataGridViewTextBoxColumn.Width = 35
        '
        'CBEmpty10DataGridViewTextBoxColumn
        '
        Me.CBEmpty10DataGridViewTextBoxColumn.DataPropertyName = "CBEmpty10"
        Me.CBEmpty10DataGridViewTextBoxColumn.HeaderText = "T_Cls"
        Me.CBEmpty10DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CBEmpty10DataGridViewTextBoxColumn.Name = "CBEmpty10DataGridViewTextBoxColumn"
        Me.CBEmpty10DataGridViewTextBoxColumn.Width = 35
        '
        'CBIdTextBox
        '
        Me.CBIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBIdTextBox.Location = New System.Drawing.Point(656, 113)
        Me.CBIdTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBIdTextBox.Name = "CBIdTextBox"
        Me.CBIdTextBox.Size = New System.Drawing.Size(74, 26)
        Me.CBIdTextBox.TabIndex = 438
        '
        'CBMenaionQTextBox
        '
        Me.CBMenaionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBMenaionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBMenaionQTextBox.Location = New System.Drawing.Point(656, 146)
        Me.CBMenaionQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBMenaionQTextBox.Name = "CBMenaionQTextBox"
        Me.CBMenaionQTextBox.Size = New System.Drawing.Size(74, 26)
        Me.CBMenaionQTextBox.TabIndex = 440
        '
        'CBTriodionQTextBox
        '
        Me.CBTriodionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTriodionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTriodionQTextBox.Location = New System.Drawing.Point(656, 180)
        Me.CBTriodionQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBTriodionQTextBox.Name = "CBTriodionQTextBox"
        Me.CBTriodionQTextBox.Size = New System.Drawing.Size(74, 26)
        Me.CBTriodionQTextBox.TabIndex = 442
        '
        'CBAfterCrossQTextBox
        '
        Me.CBAfterCrossQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBAfterCrossQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBAfterCrossQTextBox.Location = New System.Drawing.Point(656, 214)
        Me.CBAfterCrossQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBAfterCrossQTextBox.Name = "CBAfterCrossQTextBox"
        Me.CBAfterCrossQTextBox.Size = New System.Drawing.Size(74, 26)
        Me.CBAfterCrossQTextBox.TabIndex = 444
        '
        'CBDayQTextBox
        '
        Me.CBDayQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBDayQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBDayQTextBox.Location = New System.Drawing.Point(656, 247)
        Me.CBDayQTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBDayQTextBox.Name = "CBDayQTextBox"
        Me.CBDayQTextBox.Size = New System.Drawing.Size(74, 26)
        Me.CBDayQTextBox.TabIndex = 446
        '
        'CBTrop1TextBox
        '
        Me.CBTrop1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrop1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrop1TextBox.Location = New System.Drawing.Point(247, 443)
        Me.CBTrop1TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBTrop1TextBox.Name = "CBTrop1TextBox"
        Me.CBTrop1TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBTrop1TextBox.TabIndex = 448
        Me.CBTrop1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBTrop2TextBox
        '
        Me.CBTrop2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrop2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrop2TextBox.Location = New System.Drawing.Point(247, 469)
        Me.CBTrop2TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBTrop2TextBox.Name = "CBTrop2TextBox"
        Me.CBTrop2TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBTrop2TextBox.TabIndex = 450
        Me.CBTrop2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBTrop3TextBox
        '
        Me.CBTrop3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrop3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrop3TextBox.Location = New System.Drawing.Point(247, 496)
        Me.CBTrop3TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBTrop3TextBox.Name = "CBTrop3TextBox"
        Me.CBTrop3TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBTrop3TextBox.TabIndex = 452
        Me.CBTrop3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBTitularTextBox
        '
        Me.CBTitularTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTitular", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTitularTextBox.Location = New System.Drawing.Point(247, 522)
        Me.CBTitularTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBTitularTextBox.Name = "CBTitularTextBox"
        Me.CBTitularTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBTitularTextBox.TabIndex = 454
        Me.CBTitularTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBKondakionTextBox
        '
        Me.CBKondakionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBKondakion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBKondakionTextBox.Location = New System.Drawing.Point(247, 548)
        Me.CBKondakionTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBKondakionTextBox.Name = "CBKondakionTextBox"
        Me.CBKondakionTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBKondakionTextBox.TabIndex = 456
        Me.CBKondakionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBAntiphonsTextBox
        '
        Me.CBAntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBAntiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBAntiphonsTextBox.Location = New System.Drawing.Point(247, 378)
        Me.CBAntiphonsTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBAntiphonsTextBox.Name = "CBAntiphonsTextBox"
        Me.CBAntiphonsTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBAntiphonsTextBox.TabIndex = 458
        Me.CBAntiphonsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBIsodhikonTextBox
        '
        Me.CBIsodhikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBIsodhikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBIsodhikonTextBox.Location = New System.Drawing.Point(247, 404)
        Me.CBIsodhikonTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBIsodhikonTextBox.Name = "CBIsodhikonTextBox"
        Me.CBIsodhikonTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBIsodhikonTextBox.TabIndex = 460
        Me.CBIsodhikonTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBTrisagionTextBox
        '
        Me.CBTrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrisagionTextBox.Location = New System.Drawing.Point(247, 587)
        Me.CBTrisagionTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBTrisagionTextBox.Name = "CBTrisagionTextBox"
        Me.CBTrisagionTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBTrisagionTextBox.TabIndex = 462
        Me.CBTrisagionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBHirmosTextBox
        '
        Me.CBHirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBHirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBHirmosTextBox.Location = New System.Drawing.Point(247, 716)
        Me.CBHirmosTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBHirmosTextBox.Name = "CBHirmosTextBox"
        Me.CBHirmosTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBHirmosTextBox.TabIndex = 464
        Me.CBHirmosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBKinonikonTextBox
        '
        Me.CBKinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBKinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBKinonikonTextBox.Location = New System.Drawing.Point(247, 743)
        Me.CBKinonikonTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBKinonikonTextBox.Name = "CBKinonikonTextBox"
        Me.CBKinonikonTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBKinonikonTextBox.TabIndex = 466
        Me.CBKinonikonTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBPostComTextBox
        '
        Me.CBPostComTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBPostCom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBPostComTextBox.Location = New System.Drawing.Point(247, 769)
        Me.CBPostComTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBPostComTextBox.Name = "CBPostComTextBox"
        Me.CBPostComTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBPostComTextBox.TabIndex = 468
        Me.CBPostComTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBApolysisTextBox
        '
        Me.CBApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBApolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBApolysisTextBox.Location = New System.Drawing.Point(247, 796)
        Me.CBApolysisTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBApolysisTextBox.Name = "CBApolysisTextBox"
        Me.CBApolysisTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBApolysisTextBox.TabIndex = 470
        Me.CBApolysisTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBSpecialTextBox
        '
        Me.CBSpecialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBSpecial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBSpecialTextBox.Location = New System.Drawing.Point(247, 822)
        Me.CBSpecialTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBSpecialTextBox.Name = "CBSpecialTextBox"
        Me.CBSpecialTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBSpecialTextBox.TabIndex = 472
        Me.CBSpecialTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBLiturgyTextBox
        '
        Me.CBLiturgyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBLiturgy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBLiturgyTextBox.Location = New System.Drawing.Point(247, 860)
        Me.CBLiturgyTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBLiturgyTextBox.Name = "CBLiturgyTextBox"
        Me.CBLiturgyTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBLiturgyTextBox.TabIndex = 474
        Me.CBLiturgyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBGMATextBox
        '
        Me.CBGMATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBGMA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBGMATextBox.Location = New System.Drawing.Point(656, 286)
        Me.CBGMATextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBGMATextBox.Name = "CBGMATextBox"
        Me.CBGMATextBox.Size = New System.Drawing.Size(74, 26)
        Me.CBGMATextBox.TabIndex = 476
        '
        'CBOrthrosTextBox
        '
        Me.CBOrthrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBOrthros", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBOrthrosTextBox.Location = New System.Drawing.Point(247, 625)
        Me.CBOrthrosTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBOrthrosTextBox.Name = "CBOrthrosTextBox"
        Me.CBOrthrosTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBOrthrosTextBox.TabIndex = 478
        Me.CBOrthrosTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEpistleTextBox
        '
        Me.CBEpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEpistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEpistleTextBox.Location = New System.Drawing.Point(247, 652)
        Me.CBEpistleTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEpistleTextBox.Name = "CBEpistleTextBox"
        Me.CBEpistleTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEpistleTextBox.TabIndex = 480
        Me.CBEpistleTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBGospelTextBox
        '
        Me.CBGospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBGospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBGospelTextBox.Location = New System.Drawing.Point(247, 678)
        Me.CBGospelTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBGospelTextBox.Name = "CBGospelTextBox"
        Me.CBGospelTextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBGospelTextBox.TabIndex = 482
        Me.CBGospelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty1TextBox
        '
        Me.CBEmpty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty1TextBox.Location = New System.Drawing.Point(656, 355)
        Me.CBEmpty1TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty1TextBox.Name = "CBEmpty1TextBox"
        Me.CBEmpty1TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty1TextBox.TabIndex = 484
        '
        'CBEmpty2TextBox
        '
        Me.CBEmpty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty2TextBox.Location = New System.Drawing.Point(656, 382)
        Me.CBEmpty2TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty2TextBox.Name = "CBEmpty2TextBox"
        Me.CBEmpty2TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty2TextBox.TabIndex = 486
        '
        'CBEmpty3TextBox
        '
        Me.CBEmpty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty3TextBox.Location = New System.Drawing.Point(247, 913)
        Me.CBEmpty3TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty3TextBox.Name = "CBEmpty3TextBox"
        Me.CBEmpty3TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty3TextBox.TabIndex = 488
        Me.CBEmpty3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty4TextBox
        '
        Me.CBEmpty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty4TextBox.Location = New System.Drawing.Point(247, 287)
        Me.CBEmpty4TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty4TextBox.Name = "CBEmpty4TextBox"
        Me.CBEmpty4TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty4TextBox.TabIndex = 490
        Me.CBEmpty4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty5TextBox
        '
        Me.CBEmpty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty5TextBox.Location = New System.Drawing.Point(247, 313)
        Me.CBEmpty5TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty5TextBox.Name = "CBEmpty5TextBox"
        Me.CBEmpty5TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty5TextBox.TabIndex = 492
        Me.CBEmpty5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty6TextBox
        '
        Me.CBEmpty6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty6TextBox.Location = New System.Drawing.Point(247, 340)
        Me.CBEmpty6TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty6TextBox.Name = "CBEmpty6TextBox"
        Me.CBEmpty6TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty6TextBox.TabIndex = 494
        Me.CBEmpty6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty7TextBox
        '
        Me.CBEmpty7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty7TextBox.Location = New System.Drawing.Point(656, 434)
        Me.CBEmpty7TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty7TextBox.Name = "CBEmpty7TextBox"
        Me.CBEmpty7TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty7TextBox.TabIndex = 496
        '
        'CBEmpty8TextBox
        '
        Me.CBEmpty8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty8TextBox.Location = New System.Drawing.Point(656, 461)
        Me.CBEmpty8TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty8TextBox.Name = "CBEmpty8TextBox"
        Me.CBEmpty8TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty8TextBox.TabIndex = 498
        '
        'CBEmpty9TextBox
        '
        Me.CBEmpty9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty9TextBox.Location = New System.Drawing.Point(247, 887)
        Me.CBEmpty9TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty9TextBox.Name = "CBEmpty9TextBox"
        Me.CBEmpty9TextBox.Size = New System.Drawing.Size(52, 26)
        Me.CBEmpty9TextBox.TabIndex = 500
        Me.CBEmpty9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty10TextBox
        '
        Me.CBEmpty10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty10TextBox.Location = New System.Drawing.Point(197, 98)
        Me.CBEmpty10TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty10TextBox.Name = "CBEmpty10TextBox"
        Me.CBEmpty10TextBox.ReadOnly = True
        Me.CBEmpty10TextBox.Size = New System.Drawing.Size(51, 26)
        Me.CBEmpty10TextBox.TabIndex = 502
        Me.CBEmpty10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBEmpty11TextBox
        '
        Me.CBEmpty11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty11TextBox.Location = New System.Drawing.Point(197, 72)
        Me.CBEmpty11TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBEmpty11TextBox.Name = "CBEmpty11TextBox"
        Me.CBEmpty11TextBox.ReadOnly = True
        Me.CBEmpty11TextBox.Size = New System.Drawing.Size(51, 26)
        Me.CBEmpty11TextBox.TabIndex = 504
        Me.CBEmpty11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COPYbtn
        '
        Me.COPYbtn.Location = New System.Drawing.Point(12, 46)
        Me.COPYbtn.Margin = New System.Windows.Forms.Padding(4)
        Me.COPYbtn.Name = "COPYbtn"
        Me.COPYbtn.Size = New System.Drawing.Size(204, 42)
        Me.COPYbtn.TabIndex = 506
        Me.COPYbtn.Text = "COPY"
        Me.COPYbtn.UseVisualStyleBackColor = True
        '
        'PASTEbtn
        '
        Me.PASTEbtn.Location = New System.Drawing.Point(12, 88)
        Me.PASTEbtn.Margin = New System.Windows.Forms.Padding(4)
        Me.PASTEbtn.Name = "PASTEbtn"
        Me.PASTEbtn.Size = New System.Drawing.Size(102, 42)
        Me.PASTEbtn.TabIndex = 507
        Me.PASTEbtn.Text = "PASTE"
        Me.PASTEbtn.UseVisualStyleBackColor = True
        '
        'FILL
        '
        Me.FILL.Location = New System.Drawing.Point(12, 130)
        Me.FILL.Margin = New System.Windows.Forms.Padding(4)
        Me.FILL.Name = "FILL"
        Me.FILL.Size = New System.Drawing.Size(204, 42)
        Me.FILL.TabIndex = 509
        Me.FILL.Text = "PASTE ALL DISPLAYED"
        Me.FILL.UseVisualStyleBackColor = True
        '
        'TextToPrint
        '
        Me.TextToPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextToPrint.Location = New System.Drawing.Point(163, 48)
        Me.TextToPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.TextToPrint.Name = "TextToPrint"
        Me.TextToPrint.Size = New System.Drawing.Size(29, 35)
        Me.TextToPrint.TabIndex = 512
        '
        'PRNbtn
        '
        Me.PRNbtn.Location = New System.Drawing.Point(114, 88)
        Me.PRNbtn.Margin = New System.Windows.Forms.Padding(4)
        Me.PRNbtn.Name = "PRNbtn"
        Me.PRNbtn.Size = New System.Drawing.Size(102, 42)
        Me.PRNbtn.TabIndex = 513
        Me.PRNbtn.Text = "PRINT"
        Me.PRNbtn.UseVisualStyleBackColor = True
        '
        'Filterbtn
        '
        Me.Filterbtn.Location = New System.Drawing.Point(227, 137)
        Me.Filterbtn.Margin = New System.Windows.Forms.Padding(4)
        Me.Filterbtn.Name = "Filterbtn"
        Me.Filterbtn.Size = New System.Drawing.Size(241, 42)
        Me.Filterbtn.TabIndex = 515
        Me.Filterbtn.Text = "F I L T E R"
        Me.Filterbtn.UseVisualStyleBackColor = True
        '
        'FROMm
        '
        Me.FROMm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FROMm.Location = New System.Drawing.Point(98, 67)
        Me.FROMm.Margin = New System.Windows.Forms.Padding(4)
        Me.FROMm.Name = "FROMm"
        Me.FROMm.Size = New System.Drawing.Size(40, 27)
        Me.FROMm.TabIndex = 516
        Me.FROMm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TOm
        '
        Me.TOm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOm.Location = New System.Drawing.Point(146, 67)
        Me.TOm.Margin = New System.Windows.Forms.Padding(4)
        Me.TOm.Name = "TOm"
        Me.TOm.Size = New System.Drawing.Size(40, 27)
        Me.TOm.TabIndex = 517
        Me.TOm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(100, 43)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 20)
        Me.Label6.TabIndex = 518
        Me.Label6.Text = "MENAION"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(208, 43)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(237, 20)
        Me.Label7.TabIndex = 519
        Me.Label7.Text = "TRIODION/PENTECOSTARION"
        '
        'TOt
        '
        Me.TOt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOt.Location = New System.Drawing.Point(326, 67)
        Me.TOt.Margin = New System.Windows.Forms.Padding(4)
        Me.TOt.Name = "TOt"
        Me.TOt.Size = New System.Drawing.Size(40, 27)
        Me.TOt.TabIndex = 521
        Me.TOt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FROMt
        '
        Me.FROMt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FROMt.Location = New System.Drawing.Point(278, 67)
        Me.FROMt.Margin = New System.Windows.Forms.Padding(4)
        Me.FROMt.Name = "FROMt"
        Me.FROMt.Size = New System.Drawing.Size(40, 27)
        Me.FROMt.TabIndex = 520
        Me.FROMt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ActualSelection
        '
        Me.ActualSelection.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ActualSelection.Location = New System.Drawing.Point(17, 102)
        Me.ActualSelection.Margin = New System.Windows.Forms.Padding(4)
        Me.ActualSelection.Name = "ActualSelection"
        Me.ActualSelection.ReadOnly = True
        Me.ActualSelection.Size = New System.Drawing.Size(660, 26)
        Me.ActualSelection.TabIndex = 523
        Me.ActualSelection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MClassCombo
        '
        Me.MClassCombo.FormattingEnabled = True
        Me.MClassCombo.Items.AddRange(New Object() {"ALL", "1", "2", "3", "4", "5"})
        Me.MClassCombo.Location = New System.Drawing.Point(17, 67)
        Me.MClassCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.MClassCombo.Name = "MClassCombo"
        Me.MClassCombo.Size = New System.Drawing.Size(62, 28)
        Me.MClassCombo.TabIndex = 524
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 43)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 20)
        Me.Label8.TabIndex = 525
        Me.Label8.Text = "CLASS"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox1.Location = New System.Drawing.Point(197, 50)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(52, 19)
        Me.TextBox1.TabIndex = 526
        Me.TextBox1.Text = "Class"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckSymbolsButton)
        Me.GroupBox1.Controls.Add(Me.SBIdTextBox)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.SBDayQTextBox)
        Me.GroupBox1.Controls.Add(SBDayQLabel)
        Me.GroupBox1.Controls.Add(Me.SBAfterCrossQTextBox)
        Me.GroupBox1.Controls.Add(SBAfterCrossQLabel)
        Me.GroupBox1.Controls.Add(Me.SBTriodionQTextBox)
        Me.GroupBox1.Controls.Add(SBTriodionQLabel)
        Me.GroupBox1.Controls.Add(Me.SBMenaionQTextBox)
        Me.GroupBox1.Controls.Add(SBMenaionQLabel)
        Me.GroupBox1.Controls.Add(SBIdLabel)
        Me.GroupBox1.Controls.Add(Me.DateOfMenaion)
        Me.GroupBox1.Controls.Add(Me.CBEmpty11TextBox)
        Me.GroupBox1.Controls.Add(Me.CBEmpty10TextBox)
        Me.GroupBox1.Controls.Add(Me.CBEmpty4TextBox)
        Me.GroupBox1.Controls.Add(Me.CBEmpty9TextBox)
        Me.GroupBox1.Controls.Add(CBTrop1Label)
        Me.GroupBox1.Controls.Add(CBEmpty9Label)
        Me.GroupBox1.Controls.Add(Me.CBTrop1TextBox)
        Me.GroupBox1.Controls.Add(Me.CBEmpty6TextBox)
        Me.GroupBox1.Controls.Add(CBTrop2Label)
        Me.GroupBox1.Controls.Add(CBEmpty6Label)
        Me.GroupBox1.Controls.Add(Me.CBTrop2TextBox)
        Me.GroupBox1.Controls.Add(Me.CBEmpty5TextBox)
        Me.GroupBox1.Controls.Add(CBTrop3Label)
        Me.GroupBox1.Controls.Add(CBEmpty5Label)
        Me.GroupBox1.Controls.Add(Me.CBTrop3TextBox)
        Me.GroupBox1.Controls.Add(CBEmpty4Label)
        Me.GroupBox1.Controls.Add(CBTitularLabel)
        Me.GroupBox1.Controls.Add(Me.CBEmpty3TextBox)
        Me.GroupBox1.Controls.Add(Me.CBTitularTextBox)
        Me.GroupBox1.Controls.Add(CBEmpty3Label)
        Me.GroupBox1.Controls.Add(CBKondakionLabel)
        Me.GroupBox1.Controls.Add(Me.CBGospelTextBox)
        Me.GroupBox1.Controls.Add(Me.CBKondakionTextBox)
        Me.GroupBox1.Controls.Add(CBGospelLabel)
        Me.GroupBox1.Controls.Add(CBAntiphonsLabel)
        Me.GroupBox1.Controls.Add(Me.CBEpistleTextBox)
        Me.GroupBox1.Controls.Add(Me.CBAntiphonsTextBox)
        Me.GroupBox1.Controls.Add(CBEpistleLabel)
        Me.GroupBox1.Controls.Add(CBIsodhikonLabel)
        Me.GroupBox1.Controls.Add(Me.CBOrthrosTextBox)
        Me.GroupBox1.Controls.Add(Me.CBIsodhikonTextBox)
        Me.GroupBox1.Controls.Add(CBOrthrosLabel)
        Me.GroupBox1.Controls.Add(CBTrisagionLabel)
        Me.GroupBox1.Controls.Add(Me.CBLiturgyTextBox)
        Me.GroupBox1.Controls.Add(Me.CBTrisagionTextBox)
        Me.GroupBox1.Controls.Add(CBLiturgyLabel)
        Me.GroupBox1.Controls.Add(CBHirmosLabel)
        Me.GroupBox1.Controls.Add(Me.CBSpecialTextBox)
        Me.GroupBox1.Controls.Add(Me.CBHirmosTextBox)
        Me.GroupBox1.Controls.Add(CBSpecialLabel)
        Me.GroupBox1.Controls.Add(CBKinonikonLabel)
        Me.GroupBox1.Controls.Add(Me.CBApolysisTextBox)
        Me.GroupBox1.Controls.Add(Me.CBKinonikonTextBox)
        Me.GroupBox1.Controls.Add(CBApolysisLabel)
        Me.GroupBox1.Controls.Add(CBPostComLabel)
        Me.GroupBox1.Controls.Add(Me.CBPostComTextBox)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(1828, 43)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(377, 1057)
        Me.GroupBox1.TabIndex = 527
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " SELECTED INDEX "
        '
        'CheckSymbolsButton
        '
        Me.CheckSymbolsButton.Location = New System.Drawing.Point(79, 986)
        Me.CheckSymbolsButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckSymbolsButton.Name = "CheckSymbolsButton"
        Me.CheckSymbolsButton.Size = New System.Drawing.Size(218, 43)
        Me.CheckSymbolsButton.TabIndex = 527
        Me.CheckSymbolsButton.Text = "CHECK USED SYMBOLS"
        Me.CheckSymbolsButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Filterbtn)
        Me.GroupBox2.Controls.Add(Me.DayofWeekCB)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.FROMm)
        Me.GroupBox2.Controls.Add(Me.MClassCombo)
        Me.GroupBox2.Controls.Add(Me.TOm)
        Me.GroupBox2.Controls.Add(Me.ActualSelection)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TOt)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.FROMt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(17, 901)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(695, 199)
        Me.GroupBox2.TabIndex = 528
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " DATA TO SELECT "
        '
        'PENTECOSTARIONSrb
        '
        Me.PENTECOSTARIONSrb.AutoSize = True
        Me.PENTECOSTARIONSrb.Location = New System.Drawing.Point(18, 103)
        Me.PENTECOSTARIONSrb.Margin = New System.Windows.Forms.Padding(4)
        Me.PENTECOSTARIONSrb.Name = "PENTECOSTARIONSrb"
        Me.PENTECOSTARIONSrb.Size = New System.Drawing.Size(225, 24)
        Me.PENTECOSTARIONSrb.TabIndex = 537
        Me.PENTECOSTARIONSrb.Text = "WITH PENTECOSTARION"
        Me.PENTECOSTARIONSrb.UseVisualStyleBackColor = True
        '
        'NoPENTECOSTARIONSrb
        '
        Me.NoPENTECOSTARIONSrb.AutoSize = True
        Me.NoPENTECOSTARIONSrb.Location = New System.Drawing.Point(18, 127)
        Me.NoPENTECOSTARIONSrb.Margin = New System.Windows.Forms.Padding(4)
        Me.NoPENTECOSTARIONSrb.Name = "NoPENTECOSTARIONSrb"
        Me.NoPENTECOSTARIONSrb.Size = New System.Drawing.Size(258, 24)
        Me.NoPENTECOSTARIONSrb.TabIndex = 536
        Me.NoPENTECOSTARIONSrb.Text = "WITHOUT PENTECOSTARION"
        Me.NoPENTECOSTARIONSrb.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.COPYbtn)
        Me.GroupBox3.Controls.Add(Me.FILL)
        Me.GroupBox3.Controls.Add(Me.PASTEbtn)
        Me.GroupBox3.Controls.Add(Me.PRNbtn)
        Me.GroupBox3.Controls.Add(Me.TextToPrint)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(1120, 901)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(228, 199)
        Me.GroupBox3.TabIndex = 529
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " ACTION "
        '
        'TClassCombo
        '
        Me.TClassCombo.FormattingEnabled = True
        Me.TClassCombo.Items.AddRange(New Object() {"ALL", "1", "2", "3", "4", "5"})
        Me.TClassCombo.Location = New System.Drawing.Point(16, 66)
        Me.TClassCombo.Margin = New System.Windows.Forms.Padding(4)
        Me.TClassCombo.Name = "TClassCombo"
        Me.TClassCombo.Size = New System.Drawing.Size(62, 28)
        Me.TClassCombo.TabIndex = 526
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 42)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 20)
        Me.Label1.TabIndex = 530
        Me.Label1.Text = "CLASS"
        '
        'TriodionFilterBTN
        '
        Me.TriodionFilterBTN.Location = New System.Drawing.Point(85, 65)
        Me.TriodionFilterBTN.Margin = New System.Windows.Forms.Padding(4)
        Me.TriodionFilterBTN.Name = "TriodionFilterBTN"
        Me.TriodionFilterBTN.Size = New System.Drawing.Size(90, 31)
        Me.TriodionFilterBTN.TabIndex = 530
        Me.TriodionFilterBTN.Text = "FILTER"
        Me.TriodionFilterBTN.UseVisualStyleBackColor = True
        '
        'FILLspecificBTN
        '
        Me.FILLspecificBTN.Location = New System.Drawing.Point(19, 128)
        Me.FILLspecificBTN.Margin = New System.Windows.Forms.Padding(4)
        Me.FILLspecificBTN.Name = "FILLspecificBTN"
        Me.FILLspecificBTN.Size = New System.Drawing.Size(218, 46)
        Me.FILLspecificBTN.TabIndex = 531
        Me.FILLspecificBTN.Text = "REPLACE"
        Me.FILLspecificBTN.UseVisualStyleBackColor = True
        '
        'SpecificFIELD
        '
        Me.SpecificFIELD.FormattingEnabled = True
        Me.SpecificFIELD.Items.AddRange(New Object() {"Liturgy", "Antiphons", "Isodhikon", "Troparion1", "Troparion2", "Troparion3", "Titular", "Kondakion", "Trisagion", "Epistle", "Gospel", "Hirmos", "Kinonikon", "PostCom", "Apolysis", "Special", "Orthros", "Color", "UpperBox", "BottomBox", "TriodionClass", "MenaionClass", "Aliturgical", "LiturgicalReadings"})
        Me.SpecificFIELD.Location = New System.Drawing.Point(31, 59)
        Me.SpecificFIELD.Margin = New System.Windows.Forms.Padding(4)
        Me.SpecificFIELD.Name = "SpecificFIELD"
        Me.SpecificFIELD.Size = New System.Drawing.Size(194, 28)
        Me.SpecificFIELD.TabIndex = 532
        '
        'ToReplacementTXT
        '
        Me.ToReplacementTXT.Location = New System.Drawing.Point(187, 95)
        Me.ToReplacementTXT.Margin = New System.Windows.Forms.Padding(4)
        Me.ToReplacementTXT.Name = "ToReplacementTXT"
        Me.ToReplacementTXT.Size = New System.Drawing.Size(60, 26)
        Me.ToReplacementTXT.TabIndex = 533
        Me.ToReplacementTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.FromTXT)
        Me.GroupBox4.Controls.Add(Me.SpecificFIELD)
        Me.GroupBox4.Controls.Add(Me.FILLspecificBTN)
        Me.GroupBox4.Controls.Add(Me.ToReplacementTXT)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(1358, 901)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(258, 199)
        Me.GroupBox4.TabIndex = 534
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " REPLACE SPECIFIC FIELD "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(101, 35)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 537
        Me.Label5.Text = "FIELD"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(146, 98)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 20)
        Me.Label4.TabIndex = 536
        Me.Label4.Text = "TO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 98)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 20)
        Me.Label3.TabIndex = 535
        Me.Label3.Text = "FROM"
        '
        'FromTXT
        '
        Me.FromTXT.Location = New System.Drawing.Point(73, 95)
        Me.FromTXT.Margin = New System.Windows.Forms.Padding(4)
        Me.FromTXT.Name = "FromTXT"
        Me.FromTXT.Size = New System.Drawing.Size(60, 26)
        Me.FromTXT.TabIndex = 534
        Me.FromTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TriodionFilterBTN)
        Me.GroupBox5.Controls.Add(Me.TClassCombo)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Location = New System.Drawing.Point(1627, 901)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(190, 199)
        Me.GroupBox5.TabIndex = 535
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = " TRIODION "
        '
        'NOFilter
        '
        Me.NOFilter.AutoSize = True
        Me.NOFilter.Checked = True
        Me.NOFilter.Location = New System.Drawing.Point(18, 151)
        Me.NOFilter.Margin = New System.Windows.Forms.Padding(4)
        Me.NOFilter.Name = "NOFilter"
        Me.NOFilter.Size = New System.Drawing.Size(180, 24)
        Me.NOFilter.TabIndex = 538
        Me.NOFilter.TabStop = True
        Me.NOFilter.Text = "ALL OCCURENCES"
        Me.NOFilter.UseVisualStyleBackColor = True
        '
        'TRIODIONSrb
        '
        Me.TRIODIONSrb.AutoSize = True
        Me.TRIODIONSrb.Location = New System.Drawing.Point(18, 31)
        Me.TRIODIONSrb.Margin = New System.Windows.Forms.Padding(4)
        Me.TRIODIONSrb.Name = "TRIODIONSrb"
        Me.TRIODIONSrb.Size = New System.Drawing.Size(157, 24)
        Me.TRIODIONSrb.TabIndex = 540
        Me.TRIODIONSrb.Text = "WITH TRIODION"
        Me.TRIODIONSrb.UseVisualStyleBackColor = True
        '
        'NoTRIODIONSrb
        '
        Me.NoTRIODIONSrb.AutoSize = True
        Me.NoTRIODIONSrb.Location = New System.Drawing.Point(18, 55)
        Me.NoTRIODIONSrb.Margin = New System.Windows.Forms.Padding(4)
        Me.NoTRIODIONSrb.Name = "NoTRIODIONSrb"
        Me.NoTRIODIONSrb.Size = New System.Drawing.Size(190, 24)
        Me.NoTRIODIONSrb.TabIndex = 539
        Me.NoTRIODIONSrb.Text = "WITHOUT TRIODION"
        Me.NoTRIODIONSrb.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox2)
        Me.GroupBox6.Controls.Add(Me.WITHOUTFASTINGbtn)
        Me.GroupBox6.Controls.Add(Me.WithLentBtn)
        Me.GroupBox6.Controls.Add(Me.PENTECOSTARIONSrb)
        Me.GroupBox6.Controls.Add(Me.TRIODIONSrb)
        Me.GroupBox6.Controls.Add(Me.NoTRIODIONSrb)
        Me.GroupBox6.Controls.Add(Me.NoPENTECOSTARIONSrb)
        Me.GroupBox6.Controls.Add(Me.NOFilter)
        Me.GroupBox6.Location = New System.Drawing.Point(722, 901)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(386, 199)
        Me.GroupBox6.TabIndex = 536
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " COORDINATION "
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(223, 83)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 19)
        Me.TextBox2.TabIndex = 543
        Me.TextBox2.Text = "FASTING DAYS"
        '
        'WITHOUTFASTINGbtn
        '
        Me.WITHOUTFASTINGbtn.AutoSize = True
        Me.WITHOUTFASTINGbtn.Location = New System.Drawing.Point(103, 79)
        Me.WITHOUTFASTINGbtn.Margin = New System.Windows.Forms.Padding(4)
        Me.WITHOUTFASTINGbtn.Name = "WITHOUTFASTINGbtn"
        Me.WITHOUTFASTINGbtn.Size = New System.Drawing.Size(108, 24)
        Me.WITHOUTFASTINGbtn.TabIndex = 542
        Me.WITHOUTFASTINGbtn.Text = "WITHOUT"
        Me.WITHOUTFASTINGbtn.UseVisualStyleBackColor = True
        '
        'WithLentBtn
        '
        Me.WithLentBtn.AutoSize = True
        Me.WithLentBtn.Location = New System.Drawing.Point(18, 79)
        Me.WithLentBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.WithLentBtn.Name = "WithLentBtn"
        Me.WithLentBtn.Size = New System.Drawing.Size(75, 24)
        Me.WithLentBtn.TabIndex = 541
        Me.WithLentBtn.Text = "WITH"
        Me.WithLentBtn.UseVisualStyleBackColor = True
        '
        'CheckerBoardTableAdapter1
        '
        Me.CheckerBoardTableAdapter1.ClearBeforeFill = True
        '
        'BUILD_INDEX_BOARD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(144.0!, 144.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1924, 1116)
        Me.Controls.Add(Me.CheckerBoardDataGridView)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(CBIdLabel)
        Me.Controls.Add(Me.CBIdTextBox)
        Me.Controls.Add(CBMenaionQLabel)
        Me.Controls.Add(Me.CBMenaionQTextBox)
        Me.Controls.Add(CBTriodionQLabel)
        Me.Controls.Add(Me.CBTriodionQTextBox)
        Me.Controls.Add(CBAfterCrossQLabel)
        Me.Controls.Add(Me.CBAfterCrossQTextBox)
        Me.Controls.Add(CBDayQLabel)
        Me.Controls.Add(Me.CBDayQTextBox)
        Me.Controls.Add(CBGMALabel)
        Me.Controls.Add(Me.CBGMATextBox)
        Me.Controls.Add(CBEmpty1Label)
        Me.Controls.Add(Me.CBEmpty1TextBox)
        Me.Controls.Add(CBEmpty2Label)
        Me.Controls.Add(Me.CBEmpty2TextBox)
        Me.Controls.Add(CBEmpty7Label)
        Me.Controls.Add(Me.CBEmpty7TextBox)
        Me.Controls.Add(CBEmpty8Label)
        Me.Controls.Add(Me.CBEmpty8TextBox)
        Me.Controls.Add(Me.RemoveFilter)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "BUILD_INDEX_BOARD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "B U I L D    B A S I C    S E L E C T I O N    B O A R D"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.CheckerBoardBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckerBoardDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

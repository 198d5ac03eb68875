<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BASIC_SHORT_CYCLES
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
        Dim OCTO_IndexLabel As System.Windows.Forms.Label
        Dim OCTO_TroparionLabel As System.Windows.Forms.Label
        Dim OCTO_HypacoiLabel As System.Windows.Forms.Label
        Dim OCTO_TheotokionLabel As System.Windows.Forms.Label
        Dim OCTO_KondakionLabel As System.Windows.Forms.Label
        Dim OCTO_ProkimenonLabel As System.Windows.Forms.Label
        Dim OCTO_AlleluiaLabel As System.Windows.Forms.Label
        Dim OCTO_KinonikonLabel As System.Windows.Forms.Label
        Dim OCTO_ApolysisLabel As System.Windows.Forms.Label
        Dim OCTO_TroparionTextLabel As System.Windows.Forms.Label
        Dim OCTO_AntiphonsTEXTLabel As System.Windows.Forms.Label
        Dim OCTO_AntiphonsPRAYERLabel As System.Windows.Forms.Label
        Dim EO_IndexLabel As System.Windows.Forms.Label
        Dim EO_ReferenceLabel As System.Windows.Forms.Label
        Dim EO_Orthros_GospelLabel As System.Windows.Forms.Label
        Dim EO_Orthros_Gospel_TextLabel As System.Windows.Forms.Label
        Dim D_IndexLabel As System.Windows.Forms.Label
        Dim D_ReferenceLabel As System.Windows.Forms.Label
        Dim D_Antiphons_PrayerLabel As System.Windows.Forms.Label
        Dim D_AntiphonsLabel As System.Windows.Forms.Label
        Dim D_IsozikonLabel As System.Windows.Forms.Label
        Dim D_Troparion1Label As System.Windows.Forms.Label
        Dim D_Troparion2Label As System.Windows.Forms.Label
        Dim D_TheotokionLabel As System.Windows.Forms.Label
        Dim D_Kondakion1Label As System.Windows.Forms.Label
        Dim D_Kondakion2Label As System.Windows.Forms.Label
        Dim D_TrisagionLabel As System.Windows.Forms.Label
        Dim D_ProkimenonLabel As System.Windows.Forms.Label
        Dim D_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim D_AlleluiaLabel As System.Windows.Forms.Label
        Dim D_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim D_HirmosLabel As System.Windows.Forms.Label
        Dim D_KinonikonLabel As System.Windows.Forms.Label
        Dim D_Post_CommunionLabel As System.Windows.Forms.Label
        Dim D_ApolysisLabel As System.Windows.Forms.Label
        Dim DD_IndexLabel As System.Windows.Forms.Label
        Dim DD_Antiphons_PrayerLabel As System.Windows.Forms.Label
        Dim DD_AntiphonsLabel As System.Windows.Forms.Label
        Dim DD_IsozikonLabel As System.Windows.Forms.Label
        Dim DD_Troparion1Label As System.Windows.Forms.Label
        Dim DD_Troparion2Label As System.Windows.Forms.Label
        Dim DD_TheotokionLabel As System.Windows.Forms.Label
        Dim DD_Kondakion1Label As System.Windows.Forms.Label
        Dim DD_Kondakion2Label As System.Windows.Forms.Label
        Dim DD_TrisagionLabel As System.Windows.Forms.Label
        Dim DD_ProkimenonLabel As System.Windows.Forms.Label
        Dim DD_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim DD_AlleluiaLabel As System.Windows.Forms.Label
        Dim DD_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim DD_HirmosLabel As System.Windows.Forms.Label
        Dim DD_KinonikonLabel As System.Windows.Forms.Label
        Dim DD_Post_CommunionLabel As System.Windows.Forms.Label
        Dim DD_ApolysisLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BASIC_SHORT_CYCLES))
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.OCTOECHOSBindingSource = New PrineTec.myBindingSourceEx(Me.components)
        Me.OCTOECHOSTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.OCTOECHOSTableAdapter()
        Me.SaveOCTOECHOS = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OCTOECHOSSave = New System.Windows.Forms.ToolStripButton()
        Me.OCTO_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TroparionTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_HypacoiTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TheotokionTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_KondakionTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_ProkimenonTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AlleluiaTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TroparionTextTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AntiphonsTEXTTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AntiphonsPRAYERTextBox = New System.Windows.Forms.TextBox()
        Me.EothenaBindingSource = New PrineTec.myBindingSourceEx(Me.components)
        Me.EothenaTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.EothenaTableAdapter()
        Me.EO_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.EO_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.EO_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.EO_Orthros_Gospel_TextTextBox = New System.Windows.Forms.TextBox()
        Me.DailyBindingSource = New PrineTec.myBindingSourceEx(Me.components)
        Me.DailyTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DailyTableAdapter()
        Me.D_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.D_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.D_Antiphons_PrayerTextBox = New System.Windows.Forms.TextBox()
        Me.D_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.D_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.D_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.D_TheotokionTextBox = New System.Windows.Forms.TextBox()
        Me.D_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.D_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.D_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.D_ProkimenonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.D_AlleluiaTextBox = New System.Windows.Forms.TextBox()
        Me.D_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.D_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.D_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.D_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DetailedDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedDailyTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedDailyTableAdapter()
        Me.DD_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Antiphons_PrayerTextBox = New System.Windows.Forms.TextBox()
        Me.DD_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DD_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DD_TheotokionTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DD_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DD_ProkimenonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DD_AlleluiaTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DD_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DD_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.DD_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.EOTHENABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveEOTHENA = New System.Windows.Forms.ToolStripButton()
        Me.DAILYBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveDAILY = New System.Windows.Forms.ToolStripButton()
        Me.DateTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        OCTO_IndexLabel = New System.Windows.Forms.Label()
        OCTO_TroparionLabel = New System.Windows.Forms.Label()
        OCTO_HypacoiLabel = New System.Windows.Forms.Label()
        OCTO_TheotokionLabel = New System.Windows.Forms.Label()
        OCTO_KondakionLabel = New System.Windows.Forms.Label()
        OCTO_ProkimenonLabel = New System.Windows.Forms.Label()
        OCTO_AlleluiaLabel = New System.Windows.Forms.Label()
        OCTO_KinonikonLabel = New System.Windows.Forms.Label()
        OCTO_ApolysisLabel = New System.Windows.Forms.Label()
        OCTO_TroparionTextLabel = New System.Windows.Forms.Label()
        OCTO_AntiphonsTEXTLabel = New System.Windows.Forms.Label()
        OCTO_AntiphonsPRAYERLabel = New System.Windows.Forms.Label()
        EO_IndexLabel = New System.Windows.Forms.Label()
        EO_ReferenceLabel = New System.Windows.Forms.Label()
        EO_Orthros_GospelLabel = New System.Windows.Forms.Label()
        EO_Orthros_Gospel_TextLabel = New System.Windows.Forms.Label()
        D_IndexLabel = New System.Windows.Forms.Label()
        D_ReferenceLabel = New System.Windows.Forms.Label()
        D_Antiphons_PrayerLabel = New System.Windows.Forms.Label()
        D_AntiphonsLabel = New System.Windows.Forms.Label()
        D_IsozikonLabel = New System.Windows.Forms.Label()
        D_Troparion1Label = New System.Windows.Forms.Label()
        D_Troparion2Label = New System.Windows.Forms.Label()
        D_TheotokionLabel = New System.Windows.Forms.Label()
        D_Kondakion1Label = New System.Windows.Forms.Label()
        D_Kondakion2Label = New System.Windows.Forms.Label()
        D_TrisagionLabel = New System.Windows.Forms.Label()
        D_ProkimenonLabel = New System.Windows.Forms.Label()
        D_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        D_AlleluiaLabel = New System.Windows.Forms.Label()
        D_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        D_HirmosLabel = New System.Windows.Forms.Label()
        D_KinonikonLabel = New System.Windows.Forms.Label()
        D_Post_CommunionLabel = New System.Windows.Forms.Label()
        D_ApolysisLabel = New System.Windows.Forms.Label()
        DD_IndexLabel = New System.Windows.Forms.Label()
        DD_Antiphons_PrayerLabel = New System.Windows.Forms.Label()
        DD_AntiphonsLabel = New System.Windows.Forms.Label()
        DD_IsozikonLabel = New System.Windows.Forms.Label()
        DD_Troparion1Label = New System.Windows.Forms.Label()
        DD_Troparion2Label = New System.Windows.Forms.Label()
        DD_TheotokionLabel = New System.Windows.Forms.Label()
        DD_Kondakion1Label = New System.Windows.Forms.Label()
        DD_Kondakion2Label = New System.Windows.Forms.Label()
        DD_TrisagionLabel = New System.Windows.Forms.Label()
        DD_ProkimenonLabel = New System.Windows.Forms.Label()
        DD_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        DD_AlleluiaLabel = New System.Windows.Forms.Label()
        DD_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        DD_HirmosLabel = New System.Windows.Forms.Label()
        DD_KinonikonLabel = New System.Windows.Forms.Label()
        DD_Post_CommunionLabel = New System.Windows.Forms.Label()
        DD_ApolysisLabel = New System.Windows.Forms.Label()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OCTOECHOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveOCTOECHOS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SaveOCTOECHOS.SuspendLayout()
        CType(Me.EothenaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EOTHENABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EOTHENABindingNavigator.SuspendLayout()
        CType(Me.DAILYBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DAILYBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'OCTO_IndexLabel
        '
        OCTO_IndexLabel.AutoSize = True
        OCTO_IndexLabel.Location = New System.Drawing.Point(1065, 104)
        OCTO_IndexLabel.Name = "OCTO_IndexLabel"
        OCTO_IndexLabel.Size = New System.Drawing.Size(84, 16)
        OCTO_IndexLabel.TabIndex = 1
        OCTO_IndexLabel.Text = "OCTO-Index:"
        '
        'OCTO_TroparionLabel
        '
        OCTO_TroparionLabel.AutoSize = True
        OCTO_TroparionLabel.Location = New System.Drawing.Point(1038, 132)
        OCTO_TroparionLabel.Name = "OCTO_TroparionLabel"
        OCTO_TroparionLabel.Size = New System.Drawing.Size(111, 16)
        OCTO_TroparionLabel.TabIndex = 3
        OCTO_TroparionLabel.Text = "OCTO-Troparion:"
        '
        'OCTO_HypacoiLabel
        '
        OCTO_HypacoiLabel.AutoSize = True
        OCTO_HypacoiLabel.Location = New System.Drawing.Point(1046, 160)
        OCTO_HypacoiLabel.Name = "OCTO_HypacoiLabel"
        OCTO_HypacoiLabel.Size = New System.Drawing.Size(103, 16)
        OCTO_HypacoiLabel.TabIndex = 5
        OCTO_HypacoiLabel.Text = "OCTO-Hypacoi:"
        '
        'OCTO_TheotokionLabel
        '
        OCTO_TheotokionLabel.AutoSize = True
        OCTO_TheotokionLabel.Location = New System.Drawing.Point(1029, 188)
        OCTO_TheotokionLabel.Name = "OCTO_TheotokionLabel"
        OCTO_TheotokionLabel.Size = New System.Drawing.Size(120, 16)
        OCTO_TheotokionLabel.TabIndex = 7
        OCTO_TheotokionLabel.Text = "OCTO-Theotokion:"
        '
        'OCTO_KondakionLabel
        '
        OCTO_KondakionLabel.AutoSize = True
        OCTO_KondakionLabel.Location = New System.Drawing.Point(1033, 216)
        OCTO_KondakionLabel.Name = "OCTO_KondakionLabel"
        OCTO_KondakionLabel.Size = New System.Drawing.Size(116, 16)
        OCTO_KondakionLabel.TabIndex = 9
        OCTO_KondakionLabel.Text = "OCTO-Kondakion:"
        '
        'OCTO_ProkimenonLabel
        '
        OCTO_ProkimenonLabel.AutoSize = True
        OCTO_ProkimenonLabel.Location = New System.Drawing.Point(1025, 244)
        OCTO_ProkimenonLabel.Name = "OCTO_ProkimenonLabel"
        OCTO_ProkimenonLabel.Size = New System.Drawing.Size(124, 16)
        OCTO_ProkimenonLabel.TabIndex = 11
        OCTO_ProkimenonLabel.Text = "OCTO-Prokimenon:"
        '
        'OCTO_AlleluiaLabel
        '
        OCTO_AlleluiaLabel.AutoSize = True
        OCTO_AlleluiaLabel.Location = New System.Drawing.Point(1053, 272)
        OCTO_AlleluiaLabel.Name = "OCTO_AlleluiaLabel"
        OCTO_AlleluiaLabel.Size = New System.Drawing.Size(96, 16)
        OCTO_AlleluiaLabel.TabIndex = 13
        OCTO_AlleluiaLabel.Text = "OCTO-Alleluia:"
        '
        'OCTO_KinonikonLabel
        '
        OCTO_KinonikonLabel.AutoSize = True
        OCTO_KinonikonLabel.Location = New System.Drawing.Point(1039, 300)
        OCTO_KinonikonLabel.Name = "OCTO_KinonikonLabel"
        OCTO_KinonikonLabel.Size = New System.Drawing.Size(110, 16)
        OCTO_KinonikonLabel.TabIndex = 15
        OCTO_KinonikonLabel.Text = "OCTO-Kinonikon:"
        '
        'OCTO_ApolysisLabel
        '
        OCTO_ApolysisLabel.AutoSize = True
        OCTO_ApolysisLabel.Location = New System.Drawing.Point(1045, 328)
        OCTO_ApolysisLabel.Name = "OCTO_ApolysisLabel"
        OCTO_ApolysisLabel.Size = New System.Drawing.Size(104, 16)
        OCTO_ApolysisLabel.TabIndex = 17
        OCTO_ApolysisLabel.Text = "OCTO-Apolysis:"
        '
        'OCTO_TroparionTextLabel
        '
        OCTO_TroparionTextLabel.AutoSize = True
        OCTO_TroparionTextLabel.Location = New System.Drawing.Point(1009, 356)
        OCTO_TroparionTextLabel.Name = "OCTO_TroparionTextLabel"
        OCTO_TroparionTextLabel.Size = New System.Drawing.Size(140, 16)
        OCTO_TroparionTextLabel.TabIndex = 19
        OCTO_TroparionTextLabel.Text = "OCTO-Troparion Text:"
        '
        'OCTO_AntiphonsTEXTLabel
        '
        OCTO_AntiphonsTEXTLabel.AutoSize = True
        OCTO_AntiphonsTEXTLabel.Location = New System.Drawing.Point(1000, 384)
        OCTO_AntiphonsTEXTLabel.Name = "OCTO_AntiphonsTEXTLabel"
        OCTO_AntiphonsTEXTLabel.Size = New System.Drawing.Size(149, 16)
        OCTO_AntiphonsTEXTLabel.TabIndex = 21
        OCTO_AntiphonsTEXTLabel.Text = "OCTO-Antiphons TEXT:"
        '
        'OCTO_AntiphonsPRAYERLabel
        '
        OCTO_AntiphonsPRAYERLabel.AutoSize = True
        OCTO_AntiphonsPRAYERLabel.Location = New System.Drawing.Point(979, 412)
        OCTO_AntiphonsPRAYERLabel.Name = "OCTO_AntiphonsPRAYERLabel"
        OCTO_AntiphonsPRAYERLabel.Size = New System.Drawing.Size(170, 16)
        OCTO_AntiphonsPRAYERLabel.TabIndex = 23
        OCTO_AntiphonsPRAYERLabel.Text = "OCTO-Antiphons PRAYER:"
        '
        'EO_IndexLabel
        '
        EO_IndexLabel.AutoSize = True
        EO_IndexLabel.Location = New System.Drawing.Point(1084, 588)
        EO_IndexLabel.Name = "EO_IndexLabel"
        EO_IndexLabel.Size = New System.Drawing.Size(65, 16)
        EO_IndexLabel.TabIndex = 25
        EO_IndexLabel.Text = "EO-Index:"
        '
        'EO_ReferenceLabel
        '
        EO_ReferenceLabel.AutoSize = True
        EO_ReferenceLabel.Location = New System.Drawing.Point(1053, 616)
        EO_ReferenceLabel.Name = "EO_ReferenceLabel"
        EO_ReferenceLabel.Size = New System.Drawing.Size(96, 16)
        EO_ReferenceLabel.TabIndex = 27
        EO_ReferenceLabel.Text = "EO-Reference:"
        '
        'EO_Orthros_GospelLabel
        '
        EO_Orthros_GospelLabel.AutoSize = True
        EO_Orthros_GospelLabel.Location = New System.Drawing.Point(1026, 644)
        EO_Orthros_GospelLabel.Name = "EO_Orthros_GospelLabel"
        EO_Orthros_GospelLabel.Size = New System.Drawing.Size(123, 16)
        EO_Orthros_GospelLabel.TabIndex = 29
        EO_Orthros_GospelLabel.Text = "EO-Orthros Gospel:"
        '
        'EO_Orthros_Gospel_TextLabel
        '
        EO_Orthros_Gospel_TextLabel.AutoSize = True
        EO_Orthros_Gospel_TextLabel.Location = New System.Drawing.Point(997, 672)
        EO_Orthros_Gospel_TextLabel.Name = "EO_Orthros_Gospel_TextLabel"
        EO_Orthros_Gospel_TextLabel.Size = New System.Drawing.Size(152, 16)
        EO_Orthros_Gospel_TextLabel.TabIndex = 31
        EO_Orthros_Gospel_TextLabel.Text = "EO-Orthros Gospel Text:"
        '
        'D_IndexLabel
        '
        D_IndexLabel.AutoSize = True
        D_IndexLabel.Location = New System.Drawing.Point(89, 68)
        D_IndexLabel.Name = "D_IndexLabel"
        D_IndexLabel.Size = New System.Drawing.Size(56, 16)
        D_IndexLabel.TabIndex = 33
        D_IndexLabel.Text = "D-Index:"
        '
        'D_ReferenceLabel
        '
        D_ReferenceLabel.AutoSize = True
        D_ReferenceLabel.Location = New System.Drawing.Point(58, 96)
        D_ReferenceLabel.Name = "D_ReferenceLabel"
        D_ReferenceLabel.Size = New System.Drawing.Size(87, 16)
        D_ReferenceLabel.TabIndex = 35
        D_ReferenceLabel.Text = "D-Reference:"
        '
        'D_Antiphons_PrayerLabel
        '
        D_Antiphons_PrayerLabel.AutoSize = True
        D_Antiphons_PrayerLabel.Location = New System.Drawing.Point(19, 124)
        D_Antiphons_PrayerLabel.Name = "D_Antiphons_PrayerLabel"
        D_Antiphons_PrayerLabel.Size = New System.Drawing.Size(126, 16)
        D_Antiphons_PrayerLabel.TabIndex = 37
        D_Antiphons_PrayerLabel.Text = "D-Antiphons Prayer:"
        '
        'D_AntiphonsLabel
        '
        D_AntiphonsLabel.AutoSize = True
        D_AntiphonsLabel.Location = New System.Drawing.Point(62, 152)
        D_AntiphonsLabel.Name = "D_AntiphonsLabel"
        D_AntiphonsLabel.Size = New System.Drawing.Size(83, 16)
        D_AntiphonsLabel.TabIndex = 39
        D_AntiphonsLabel.Text = "D-Antiphons:"
        '
        'D_IsozikonLabel
        '
        D_IsozikonLabel.AutoSize = True
        D_IsozikonLabel.Location = New System.Drawing.Point(72, 180)
        D_IsozikonLabel.Name = "D_IsozikonLabel"
        D_IsozikonLabel.Size = New System.Drawing.Size(73, 16)
        D_IsozikonLabel.TabIndex = 41
        D_IsozikonLabel.Text = "D-Isozikon:"
        '
        'D_Troparion1Label
        '
        D_Troparion1Label.AutoSize = True
        D_Troparion1Label.Location = New System.Drawing.Point(55, 208)
        D_Troparion1Label.Name = "D_Troparion1Label"
        D_Troparion1Label.Size = New System.Drawing.Size(90, 16)
        D_Troparion1Label.TabIndex = 43
        D_Troparion1Label.Text = "D-Troparion1:"
        '
        'D_Troparion2Label
        '
        D_Troparion2Label.AutoSize = True
        D_Troparion2Label.Location = New System.Drawing.Point(55, 236)
        D_Troparion2Label.Name = "D_Troparion2Label"
        D_Troparion2Label.Size = New System.Drawing.Size(90, 16)
        D_Troparion2Label.TabIndex = 45
        D_Troparion2Label.Text = "D-Troparion2:"
        '
        'D_TheotokionLabel
        '
        D_TheotokionLabel.AutoSize = True
        D_TheotokionLabel.Location = New System.Drawing.Point(53, 264)
        D_TheotokionLabel.Name = "D_TheotokionLabel"
        D_TheotokionLabel.Size = New System.Drawing.Size(92, 16)
        D_TheotokionLabel.TabIndex = 47
        D_TheotokionLabel.Text = "D-Theotokion:"
        '
        'D_Kondakion1Label
        '
        D_Kondakion1Label.AutoSize = True
        D_Kondakion1Label.Location = New System.Drawing.Point(50, 292)
        D_Kondakion1Label.Name = "D_Kondakion1Label"
        D_Kondakion1Label.Size = New System.Drawing.Size(95, 16)
        D_Kondakion1Label.TabIndex = 49
        D_Kondakion1Label.Text = "D-Kondakion1:"
        '
        'D_Kondakion2Label
        '
        D_Kondakion2Label.AutoSize = True
        D_Kondakion2Label.Location = New System.Drawing.Point(50, 320)
        D_Kondakion2Label.Name = "D_Kondakion2Label"
        D_Kondakion2Label.Size = New System.Drawing.Size(95, 16)
        D_Kondakion2Label.TabIndex = 51
        D_Kondakion2Label.Text = "D-Kondakion2:"
        '
        'D_TrisagionLabel
        '
        D_TrisagionLabel.AutoSize = True
        D_TrisagionLabel.Location = New System.Drawing.Point(64, 348)
        D_TrisagionLabel.Name = "D_TrisagionLabel"
        D_TrisagionLabel.Size = New System.Drawing.Size(81, 16)
        D_TrisagionLabel.TabIndex = 53
        D_TrisagionLabel.Text = "D-Trisagion:"
        '
        'D_ProkimenonLabel
        '
        D_ProkimenonLabel.AutoSize = True
        D_ProkimenonLabel.Location = New System.Drawing.Point(49, 376)
        D_ProkimenonLabel.Name = "D_ProkimenonLabel"
        D_ProkimenonLabel.Size = New System.Drawing.Size(96, 16)
        D_ProkimenonLabel.TabIndex = 55
        D_ProkimenonLabel.Text = "D-Prokimenon:"
        '
        'D_Liturgy_EpistleLabel
        '
        D_Liturgy_EpistleLabel.AutoSize = True
        D_Liturgy_EpistleLabel.Location = New System.Drawing.Point(38, 404)
        D_Liturgy_EpistleLabel.Name = "D_Liturgy_EpistleLabel"
        D_Liturgy_EpistleLabel.Size = New System.Drawing.Size(107, 16)
        D_Liturgy_EpistleLabel.TabIndex = 57
        D_Liturgy_EpistleLabel.Text = "D-Liturgy Epistle:"
        '
        'D_AlleluiaLabel
        '
        D_AlleluiaLabel.AutoSize = True
        D_AlleluiaLabel.Location = New System.Drawing.Point(77, 432)
        D_AlleluiaLabel.Name = "D_AlleluiaLabel"
        D_AlleluiaLabel.Size = New System.Drawing.Size(68, 16)
        D_AlleluiaLabel.TabIndex = 59
        D_AlleluiaLabel.Text = "D-Alleluia:"
        '
        'D_Liturgy_GospelLabel
        '
        D_Liturgy_GospelLabel.AutoSize = True
        D_Liturgy_GospelLabel.Location = New System.Drawing.Point(35, 460)
        D_Liturgy_GospelLabel.Name = "D_Liturgy_GospelLabel"
        D_Liturgy_GospelLabel.Size = New System.Drawing.Size(110, 16)
        D_Liturgy_GospelLabel.TabIndex = 61
        D_Liturgy_GospelLabel.Text = "D-Liturgy Gospel:"
        '
        'D_HirmosLabel
        '
        D_HirmosLabel.AutoSize = True
        D_HirmosLabel.Location = New System.Drawing.Point(78, 488)
        D_HirmosLabel.Name = "D_HirmosLabel"
        D_HirmosLabel.Size = New System.Drawing.Size(67, 16)
        D_HirmosLabel.TabIndex = 63
        D_HirmosLabel.Text = "D-Hirmos:"
        '
        'D_KinonikonLabel
        '
        D_KinonikonLabel.AutoSize = True
        D_KinonikonLabel.Location = New System.Drawing.Point(63, 516)
        D_KinonikonLabel.Name = "D_KinonikonLabel"
        D_KinonikonLabel.Size = New System.Drawing.Size(82, 16)
        D_KinonikonLabel.TabIndex = 65
        D_KinonikonLabel.Text = "D-Kinonikon:"
        '
        'D_Post_CommunionLabel
        '
        D_Post_CommunionLabel.AutoSize = True
        D_Post_CommunionLabel.Location = New System.Drawing.Point(20, 544)
        D_Post_CommunionLabel.Name = "D_Post_CommunionLabel"
        D_Post_CommunionLabel.Size = New System.Drawing.Size(125, 16)
        D_Post_CommunionLabel.TabIndex = 67
        D_Post_CommunionLabel.Text = "D-Post Communion:"
        '
        'D_ApolysisLabel
        '
        D_ApolysisLabel.AutoSize = True
        D_ApolysisLabel.Location = New System.Drawing.Point(69, 572)
        D_ApolysisLabel.Name = "D_ApolysisLabel"
        D_ApolysisLabel.Size = New System.Drawing.Size(76, 16)
        D_ApolysisLabel.TabIndex = 69
        D_ApolysisLabel.Text = "D-Apolysis:"
        '
        'DD_IndexLabel
        '
        DD_IndexLabel.AutoSize = True
        DD_IndexLabel.Location = New System.Drawing.Point(470, 68)
        DD_IndexLabel.Name = "DD_IndexLabel"
        DD_IndexLabel.Size = New System.Drawing.Size(67, 16)
        DD_IndexLabel.TabIndex = 71
        DD_IndexLabel.Text = "d D-Index:"
        '
        'DD_Antiphons_PrayerLabel
        '
        DD_Antiphons_PrayerLabel.AutoSize = True
        DD_Antiphons_PrayerLabel.Location = New System.Drawing.Point(400, 124)
        DD_Antiphons_PrayerLabel.Name = "DD_Antiphons_PrayerLabel"
        DD_Antiphons_PrayerLabel.Size = New System.Drawing.Size(137, 16)
        DD_Antiphons_PrayerLabel.TabIndex = 73
        DD_Antiphons_PrayerLabel.Text = "d D-Antiphons Prayer:"
        '
        'DD_AntiphonsLabel
        '
        DD_AntiphonsLabel.AutoSize = True
        DD_AntiphonsLabel.Location = New System.Drawing.Point(443, 152)
        DD_AntiphonsLabel.Name = "DD_AntiphonsLabel"
        DD_AntiphonsLabel.Size = New System.Drawing.Size(94, 16)
        DD_AntiphonsLabel.TabIndex = 75
        DD_AntiphonsLabel.Text = "d D-Antiphons:"
        '
        'DD_IsozikonLabel
        '
        DD_IsozikonLabel.AutoSize = True
        DD_IsozikonLabel.Location = New System.Drawing.Point(453, 180)
        DD_IsozikonLabel.Name = "DD_IsozikonLabel"
        DD_IsozikonLabel.Size = New System.Drawing.Size(84, 16)
        DD_IsozikonLabel.TabIndex = 77
        DD_IsozikonLabel.Text = "d D-Isozikon:"
        '
        'DD_Troparion1Label
        '
        DD_Troparion1Label.AutoSize = True
        DD_Troparion1Label.Location = New System.Drawing.Point(436, 208)
        DD_Troparion1Label.Name = "DD_Troparion1Label"
        DD_Troparion1Label.Size = New System.Drawing.Size(101, 16)
        DD_Troparion1Label.TabIndex = 79
        DD_Troparion1Label.Text = "d D-Troparion1:"
        '
        'DD_Troparion2Label
        '
        DD_Troparion2Label.AutoSize = True
        DD_Troparion2Label.Location = New System.Drawing.Point(436, 236)
        DD_Troparion2Label.Name = "DD_Troparion2Label"
        DD_Troparion2Label.Size = New System.Drawing.Size(101, 16)
        DD_Troparion2Label.TabIndex = 81
        DD_Troparion2Label.Text = "d D-Troparion2:"
        '
        'DD_TheotokionLabel
        '
        DD_TheotokionLabel.AutoSize = True
        DD_TheotokionLabel.Location = New System.Drawing.Point(434, 264)
        DD_TheotokionLabel.Name = "DD_TheotokionLabel"
        DD_TheotokionLabel.Size = New System.Drawing.Size(103, 16)
        DD_TheotokionLabel.TabIndex = 83
        DD_TheotokionLabel.Text = "d D-Theotokion:"
        '
        'DD_Kondakion1Label
        '
        DD_Kondakion1Label.AutoSize = True
        DD_Kondakion1Label.Location = New System.Drawing.Point(431, 292)
        DD_Kondakion1Label.Name = "DD_Kondakion1Label"
        DD_Kondakion1Label.Size = New System.Drawing.Size(106, 16)
        DD_Kondakion1Label.TabIndex = 85
        DD_Kondakion1Label.Text = "d D-Kondakion1:"
        '
        'DD_Kondakion2Label
        '
        DD_Kondakion2Label.AutoSize = True
        DD_Kondakion2Label.Location = New System.Drawing.Point(431, 320)
        DD_Kondakion2Label.Name = "DD_Kondakion2Label"
        DD_Kondakion2Label.Size = New System.Drawing.Size(106, 16)
        DD_Kondakion2Label.TabIndex = 87
        DD_Kondakion2Label.Text = "d D-Kondakion2:"
        '
        'DD_TrisagionLabel
        '
        DD_TrisagionLabel.AutoSize = True
        DD_TrisagionLabel.Location = New System.Drawing.Point(445, 348)
        DD_TrisagionLabel.Name = "DD_TrisagionLabel"
        DD_TrisagionLabel.Size = New System.Drawing.Size(92, 16)
        DD_TrisagionLabel.TabIndex = 89
        DD_TrisagionLabel.Text = "d D-Trisagion:"
        '
        'DD_ProkimenonLabel
        '
        DD_ProkimenonLabel.AutoSize = True
        DD_ProkimenonLabel.Location = New System.Drawing.Point(430, 376)
        DD_ProkimenonLabel.Name = "DD_ProkimenonLabel"
        DD_ProkimenonLabel.Size = New System.Drawing.Size(107, 16)
        DD_ProkimenonLabel.TabIndex = 91
        DD_ProkimenonLabel.Text = "d D-Prokimenon:"
        '
        'DD_Liturgy_EpistleLabel
        '
        DD_Liturgy_EpistleLabel.AutoSize = True
        DD_Liturgy_EpistleLabel.Location = New System.Drawing.Point(419, 404)
        DD_Liturgy_EpistleLabel.Name = "DD_Liturgy_EpistleLabel"
        DD_Liturgy_EpistleLabel.Size = New System.Drawing.Size(118, 16)
        DD_Liturgy_EpistleLabel.TabIndex = 93
        DD_Liturgy_EpistleLabel.Text = "d D-Liturgy Epistle:"
        '
        'DD_AlleluiaLabel
        '
        DD_AlleluiaLabel.AutoSize = True
        DD_AlleluiaLabel.Location = New System.Drawing.Point(458, 432)
        DD_AlleluiaLabel.Name = "DD_AlleluiaLabel"
        DD_AlleluiaLabel.Size = New System.Drawing.Size(79, 16)
        DD_AlleluiaLabel.TabIndex = 95
        DD_AlleluiaLabel.Text = "d D-Alleluia:"
        '
        'DD_Liturgy_GospelLabel
        '
        DD_Liturgy_GospelLabel.AutoSize = True
        DD_Liturgy_GospelLabel.Location = New System.Drawing.Point(416, 460)
        DD_Liturgy_GospelLabel.Name = "DD_Liturgy_GospelLabel"
        DD_Liturgy_GospelLabel.Size = New System.Drawing.Size(121, 16)
        DD_Liturgy_GospelLabel.TabIndex = 97
        DD_Liturgy_GospelLabel.Text = "d D-Liturgy Gospel:"
        '
        'DD_HirmosLabel
        '
        DD_HirmosLabel.AutoSize = True
        DD_HirmosLabel.Location = New System.Drawing.Point(459, 488)
        DD_HirmosLabel.Name = "DD_HirmosLabel"
        DD_HirmosLabel.Size = New System.Drawing.Size(78, 16)
        DD_HirmosLabel.TabIndex = 99
        DD_HirmosLabel.Text = "d D-Hirmos:"
        '
        'DD_KinonikonLabel
        '
        DD_KinonikonLabel.AutoSize = True
        DD_KinonikonLabel.Location = New System.Drawing.Point(444, 516)
        DD_KinonikonLabel.Name = "DD_KinonikonLabel"
        DD_KinonikonLabel.Size = New System.Drawing.Size(93, 16)
        DD_KinonikonLabel.TabIndex = 101
        DD_KinonikonLabel.Text = "d D-Kinonikon:"
        '
        'DD_Post_CommunionLabel
        '
        DD_Post_CommunionLabel.AutoSize = True
        DD_Post_CommunionLabel.Location = New System.Drawing.Point(401, 544)
        DD_Post_CommunionLabel.Name = "DD_Post_CommunionLabel"
        DD_Post_CommunionLabel.Size = New System.Drawing.Size(136, 16)
        DD_Post_CommunionLabel.TabIndex = 103
        DD_Post_CommunionLabel.Text = "d D-Post Communion:"
        '
        'DD_ApolysisLabel
        '
        DD_ApolysisLabel.AutoSize = True
        DD_ApolysisLabel.Location = New System.Drawing.Point(450, 572)
        DD_ApolysisLabel.Name = "DD_ApolysisLabel"
        DD_ApolysisLabel.Size = New System.Drawing.Size(87, 16)
        DD_ApolysisLabel.TabIndex = 105
        DD_ApolysisLabel.Text = "d D-Apolysis:"
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OCTOECHOSBindingSource
        '
        Me.OCTOECHOSBindingSource.DataMember = "OCTOECHOS"
        Me.OCTOECHOSBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'OCTOECHOSTableAdapter
        '
        Me.OCTOECHOSTableAdapter.ClearBeforeFill = True
        '
        'SaveOCTOECHOS
        '
        Me.SaveOCTOECHOS.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SaveOCTOECHOS.BindingSource = Me.OCTOECHOSBindingSource
        Me.SaveOCTOECHOS.CountItem = Me.BindingNavigatorCountItem
        Me.SaveOCTOECHOS.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SaveOCTOECHOS.Dock = System.Windows.Forms.DockStyle.None
        Me.SaveOCTOECHOS.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.SaveOCTOECHOS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OCTOECHOSSave})
        Me.SaveOCTOECHOS.Location = New System.Drawing.Point(1116, 24)
        Me.SaveOCTOECHOS.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SaveOCTOECHOS.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SaveOCTOECHOS.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SaveOCTOECHOS.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SaveOCTOECHOS.Name = "SaveOCTOECHOS"
        Me.SaveOCTOECHOS.PositionItem = Me.BindingNavigatorPositionItem
        Me.SaveOCTOECHOS.Size = New System.Drawing.Size(331, 27)
        Me.SaveOCTOECHOS.TabIndex = 0
        Me.SaveOCTOECHOS.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'OCTOECHOSSave
        '
        Me.OCTOECHOSSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OCTOECHOSSave.Image = CType(resources.GetObject("OCTOECHOSSave.Image"), System.Drawing.Image)
        Me.OCTOECHOSSave.Name = "OCTOECHOSSave"
        Me.OCTOECHOSSave.Size = New System.Drawing.Size(29, 24)
        Me.OCTOECHOSSave.Text = "SAVE"
        '
        'OCTO_IndexTextBox
        '
        Me.OCTO_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_IndexTextBox.Location = New System.Drawing.Point(1165, 101)
        Me.OCTO_IndexTextBox.Name = "OCTO_IndexTextBox"
        Me.OCTO_IndexTextBox.Size = New System.Drawing.Size(55, 22)
        Me.OCTO_IndexTextBox.TabIndex = 2
        '
        'OCTO_TroparionTextBox
        '
        Me.OCTO_TroparionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Troparion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_TroparionTextBox.Location = New System.Drawing.Point(1165, 129)
        Me.OCTO_TroparionTextBox.Name = "OCTO_TroparionTextBox"
        Me.OCTO_TroparionTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_TroparionTextBox.TabIndex = 4
        '
        'OCTO_HypacoiTextBox
        '
        Me.OCTO_HypacoiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Hypacoi", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_HypacoiTextBox.Location = New System.Drawing.Point(1165, 157)
        Me.OCTO_HypacoiTextBox.Name = "OCTO_HypacoiTextBox"
        Me.OCTO_HypacoiTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_HypacoiTextBox.TabIndex = 6
        '
        'OCTO_TheotokionTextBox
        '
        Me.OCTO_TheotokionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Theotokion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_TheotokionTextBox.Location = New System.Drawing.Point(1165, 185)
        Me.OCTO_TheotokionTextBox.Name = "OCTO_TheotokionTextBox"
        Me.OCTO_TheotokionTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_TheotokionTextBox.TabIndex = 8
        '
        'OCTO_KondakionTextBox
        '
        Me.OCTO_KondakionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Kondakion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_KondakionTextBox.Location = New System.Drawing.Point(1165, 213)
        Me.OCTO_KondakionTextBox.Name = "OCTO_KondakionTextBox"
        Me.OCTO_KondakionTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_KondakionTextBox.TabIndex = 10
        '
        'OCTO_ProkimenonTextBox
        '
        Me.OCTO_ProkimenonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Prokimenon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_ProkimenonTextBox.Location = New System.Drawing.Point(1165, 241)
        Me.OCTO_ProkimenonTextBox.Name = "OCTO_ProkimenonTextBox"
        Me.OCTO_ProkimenonTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_ProkimenonTextBox.TabIndex = 12
        '
        'OCTO_AlleluiaTextBox
        '
        Me.OCTO_AlleluiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Alleluia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_AlleluiaTextBox.Location = New System.Drawing.Point(1165, 269)
        Me.OCTO_AlleluiaTextBox.Name = "OCTO_AlleluiaTextBox"
        Me.OCTO_AlleluiaTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_AlleluiaTextBox.TabIndex = 14
        '
        'OCTO_KinonikonTextBox
        '
        Me.OCTO_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_KinonikonTextBox.Location = New System.Drawing.Point(1165, 297)
        Me.OCTO_KinonikonTextBox.Name = "OCTO_KinonikonTextBox"
        Me.OCTO_KinonikonTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_KinonikonTextBox.TabIndex = 16
        '
        'OCTO_ApolysisTextBox
        '
        Me.OCTO_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_ApolysisTextBox.Location = New System.Drawing.Point(1165, 325)
        Me.OCTO_ApolysisTextBox.Name = "OCTO_ApolysisTextBox"
        Me.OCTO_ApolysisTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_ApolysisTextBox.TabIndex = 18
        '
        'OCTO_TroparionTextTextBox
        '
        Me.OCTO_TroparionTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-TroparionText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_TroparionTextTextBox.Location = New System.Drawing.Point(1165, 353)
        Me.OCTO_TroparionTextTextBox.Name = "OCTO_TroparionTextTextBox"
        Me.OCTO_TroparionTextTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_TroparionTextTextBox.TabIndex = 20
        '
        'OCTO_AntiphonsTEXTTextBox
        '
        Me.OCTO_AntiphonsTEXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-AntiphonsTEXT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_AntiphonsTEXTTextBox.Location = New System.Drawing.Point(1165, 381)
        Me.OCTO_AntiphonsTEXTTextBox.Name = "OCTO_AntiphonsTEXTTextBox"
        Me.OCTO_AntiphonsTEXTTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_AntiphonsTEXTTextBox.TabIndex = 22
        '
        'OCTO_AntiphonsPRAYERTextBox
        '
        Me.OCTO_AntiphonsPRAYERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-AntiphonsPRAYER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_AntiphonsPRAYERTextBox.Location = New System.Drawing.Point(1165, 409)
        Me.OCTO_AntiphonsPRAYERTextBox.Name = "OCTO_AntiphonsPRAYERTextBox"
        Me.OCTO_AntiphonsPRAYERTextBox.Size = New System.Drawing.Size(411, 22)
        Me.OCTO_AntiphonsPRAYERTextBox.TabIndex = 24
        '
        'EothenaBindingSource
        '
        Me.EothenaBindingSource.DataMember = "Eothena"
        Me.EothenaBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'EothenaTableAdapter
        '
        Me.EothenaTableAdapter.ClearBeforeFill = True
        '
        'EO_IndexTextBox
        '
        Me.EO_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EO_IndexTextBox.Location = New System.Drawing.Point(1165, 585)
        Me.EO_IndexTextBox.Name = "EO_IndexTextBox"
        Me.EO_IndexTextBox.Size = New System.Drawing.Size(55, 22)
        Me.EO_IndexTextBox.TabIndex = 26
        '
        'EO_ReferenceTextBox
        '
        Me.EO_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EO_ReferenceTextBox.Location = New System.Drawing.Point(1165, 613)
        Me.EO_ReferenceTextBox.Name = "EO_ReferenceTextBox"
        Me.EO_ReferenceTextBox.Size = New System.Drawing.Size(55, 22)
        Me.EO_ReferenceTextBox.TabIndex = 28
        '
        'EO_Orthros_GospelTextBox
        '
        Me.EO_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EO_Orthros_GospelTextBox.Location = New System.Drawing.Point(1165, 641)
        Me.EO_Orthros_GospelTextBox.Name = "EO_Orthros_GospelTextBox"
        Me.EO_Orthros_GospelTextBox.Size = New System.Drawing.Size(411, 22)
        Me.EO_Orthros_GospelTextBox.TabIndex = 30
        '
        'EO_Orthros_Gospel_TextTextBox
        '
        Me.EO_Orthros_Gospel_TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Orthros Gospel Text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EO_Orthros_Gospel_TextTextBox.Location = New System.Drawing.Point(1165, 669)
        Me.EO_Orthros_Gospel_TextTextBox.Name = "EO_Orthros_Gospel_TextTextBox"
        Me.EO_Orthros_Gospel_TextTextBox.Size = New System.Drawing.Size(411, 22)
        Me.EO_Orthros_Gospel_TextTextBox.TabIndex = 32
        '
        'DailyBindingSource
        '
        Me.DailyBindingSource.DataMember = "Daily"
        Me.DailyBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DailyTableAdapter
        '
        Me.DailyTableAdapter.ClearBeforeFill = True
        '
        'D_IndexTextBox
        '
        Me.D_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_IndexTextBox.Location = New System.Drawing.Point(160, 65)
        Me.D_IndexTextBox.Name = "D_IndexTextBox"
        Me.D_IndexTextBox.Size = New System.Drawing.Size(55, 22)
        Me.D_IndexTextBox.TabIndex = 34
        '
        'D_ReferenceTextBox
        '
        Me.D_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_ReferenceTextBox.Location = New System.Drawing.Point(160, 93)
        Me.D_ReferenceTextBox.Name = "D_ReferenceTextBox"
        Me.D_ReferenceTextBox.Size = New System.Drawing.Size(55, 22)
        Me.D_ReferenceTextBox.TabIndex = 36
        '
        'D_Antiphons_PrayerTextBox
        '
        Me.D_Antiphons_PrayerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Antiphons Prayer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Antiphons_PrayerTextBox.Location = New System.Drawing.Point(160, 121)
        Me.D_Antiphons_PrayerTextBox.Name = "D_Antiphons_PrayerTextBox"
        Me.D_Antiphons_PrayerTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Antiphons_PrayerTextBox.TabIndex = 38
        '
        'D_AntiphonsTextBox
        '
        Me.D_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_AntiphonsTextBox.Location = New System.Drawing.Point(160, 149)
        Me.D_AntiphonsTextBox.Name = "D_AntiphonsTextBox"
        Me.D_AntiphonsTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_AntiphonsTextBox.TabIndex = 40
        '
        'D_IsozikonTextBox
        '
        Me.D_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_IsozikonTextBox.Location = New System.Drawing.Point(160, 177)
        Me.D_IsozikonTextBox.Name = "D_IsozikonTextBox"
        Me.D_IsozikonTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_IsozikonTextBox.TabIndex = 42
        '
        'D_Troparion1TextBox
        '
        Me.D_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Troparion1TextBox.Location = New System.Drawing.Point(160, 205)
        Me.D_Troparion1TextBox.Name = "D_Troparion1TextBox"
        Me.D_Troparion1TextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Troparion1TextBox.TabIndex = 44
        '
        'D_Troparion2TextBox
        '
        Me.D_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Troparion2TextBox.Location = New System.Drawing.Point(160, 233)
        Me.D_Troparion2TextBox.Name = "D_Troparion2TextBox"
        Me.D_Troparion2TextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Troparion2TextBox.TabIndex = 46
        '
        'D_TheotokionTextBox
        '
        Me.D_TheotokionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Theotokion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_TheotokionTextBox.Location = New System.Drawing.Point(160, 261)
        Me.D_TheotokionTextBox.Name = "D_TheotokionTextBox"
        Me.D_TheotokionTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_TheotokionTextBox.TabIndex = 48
        '
        'D_Kondakion1TextBox
        '
        Me.D_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Kondakion1TextBox.Location = New System.Drawing.Point(160, 289)
        Me.D_Kondakion1TextBox.Name = "D_Kondakion1TextBox"
        Me.D_Kondakion1TextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Kondakion1TextBox.TabIndex = 50
        '
        'D_Kondakion2TextBox
        '
        Me.D_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Kondakion2TextBox.Location = New System.Drawing.Point(160, 317)
        Me.D_Kondakion2TextBox.Name = "D_Kondakion2TextBox"
        Me.D_Kondakion2TextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Kondakion2TextBox.TabIndex = 52
        '
        'D_TrisagionTextBox
        '
        Me.D_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_TrisagionTextBox.Location = New System.Drawing.Point(160, 345)
        Me.D_TrisagionTextBox.Name = "D_TrisagionTextBox"
        Me.D_TrisagionTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_TrisagionTextBox.TabIndex = 54
        '
        'D_ProkimenonTextBox
        '
        Me.D_ProkimenonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Prokimenon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_ProkimenonTextBox.Location = New System.Drawing.Point(160, 373)
        Me.D_ProkimenonTextBox.Name = "D_ProkimenonTextBox"
        Me.D_ProkimenonTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_ProkimenonTextBox.TabIndex = 56
        '
        'D_Liturgy_EpistleTextBox
        '
        Me.D_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(160, 401)
        Me.D_Liturgy_EpistleTextBox.Name = "D_Liturgy_EpistleTextBox"
        Me.D_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Liturgy_EpistleTextBox.TabIndex = 58
        '
        'D_AlleluiaTextBox
        '
        Me.D_AlleluiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Alleluia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_AlleluiaTextBox.Location = New System.Drawing.Point(160, 429)
        Me.D_AlleluiaTextBox.Name = "D_AlleluiaTextBox"
        Me.D_AlleluiaTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_AlleluiaTextBox.TabIndex = 60
        '
        'D_Liturgy_GospelTextBox
        '
        Me.D_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Liturgy_GospelTextBox.Location = New System.Drawing.Point(160, 457)
        Me.D_Liturgy_GospelTextBox.Name = "D_Liturgy_GospelTextBox"
        Me.D_Liturgy_GospelTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Liturgy_GospelTextBox.TabIndex = 62
        '
        'D_HirmosTextBox
        '
        Me.D_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_HirmosTextBox.Location = New System.Drawing.Point(160, 485)
        Me.D_HirmosTextBox.Name = "D_HirmosTextBox"
        Me.D_HirmosTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_HirmosTextBox.TabIndex = 64
        '
        'D_KinonikonTextBox
        '
        Me.D_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_KinonikonTextBox.Location = New System.Drawing.Point(160, 513)
        Me.D_KinonikonTextBox.Name = "D_KinonikonTextBox"
        Me.D_KinonikonTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_KinonikonTextBox.TabIndex = 66
        '
        'D_Post_CommunionTextBox
        '
        Me.D_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Post_CommunionTextBox.Location = New System.Drawing.Point(160, 541)
        Me.D_Post_CommunionTextBox.Name = "D_Post_CommunionTextBox"
        Me.D_Post_CommunionTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_Post_CommunionTextBox.TabIndex = 68
        '
        'D_ApolysisTextBox
        '
        Me.D_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_ApolysisTextBox.Location = New System.Drawing.Point(160, 569)
        Me.D_ApolysisTextBox.Name = "D_ApolysisTextBox"
        Me.D_ApolysisTextBox.Size = New System.Drawing.Size(234, 22)
        Me.D_ApolysisTextBox.TabIndex = 70
        '
        'DetailedDailyBindingSource
        '
        Me.DetailedDailyBindingSource.DataMember = "DetailedDaily"
        Me.DetailedDailyBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedDailyTableAdapter
        '
        Me.DetailedDailyTableAdapter.ClearBeforeFill = True
        '
        'DD_IndexTextBox
        '
        Me.DD_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_IndexTextBox.Location = New System.Drawing.Point(547, 65)
        Me.DD_IndexTextBox.Name = "DD_IndexTextBox"
        Me.DD_IndexTextBox.Size = New System.Drawing.Size(55, 22)
        Me.DD_IndexTextBox.TabIndex = 72
        '
        'DD_Antiphons_PrayerTextBox
        '
        Me.DD_Antiphons_PrayerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Antiphons Prayer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Antiphons_PrayerTextBox.Location = New System.Drawing.Point(547, 121)
        Me.DD_Antiphons_PrayerTextBox.Name = "DD_Antiphons_PrayerTextBox"
        Me.DD_Antiphons_PrayerTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Antiphons_PrayerTextBox.TabIndex = 74
        '
        'DD_AntiphonsTextBox
        '
        Me.DD_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_AntiphonsTextBox.Location = New System.Drawing.Point(547, 149)
        Me.DD_AntiphonsTextBox.Name = "DD_AntiphonsTextBox"
        Me.DD_AntiphonsTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_AntiphonsTextBox.TabIndex = 76
        '
        'DD_IsozikonTextBox
        '
        Me.DD_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_IsozikonTextBox.Location = New System.Drawing.Point(547, 177)
        Me.DD_IsozikonTextBox.Name = "DD_IsozikonTextBox"
        Me.DD_IsozikonTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_IsozikonTextBox.TabIndex = 78
        '
        'DD_Troparion1TextBox
        '
        Me.DD_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Troparion1TextBox.Location = New System.Drawing.Point(547, 205)
        Me.DD_Troparion1TextBox.Name = "DD_Troparion1TextBox"
        Me.DD_Troparion1TextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Troparion1TextBox.TabIndex = 80
        '
        'DD_Troparion2TextBox
        '
        Me.DD_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Troparion2TextBox.Location = New System.Drawing.Point(547, 233)
        Me.DD_Troparion2TextBox.Name = "DD_Troparion2TextBox"
        Me.DD_Troparion2TextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Troparion2TextBox.TabIndex = 82
        '
        'DD_TheotokionTextBox
        '
        Me.DD_TheotokionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Theotokion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_TheotokionTextBox.Location = New System.Drawing.Point(547, 261)
        Me.DD_TheotokionTextBox.Name = "DD_TheotokionTextBox"
        Me.DD_TheotokionTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_TheotokionTextBox.TabIndex = 84
        '
        'DD_Kondakion1TextBox
        '
        Me.DD_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Kondakion1TextBox.Location = New System.Drawing.Point(547, 289)
        Me.DD_Kondakion1TextBox.Name = "DD_Kondakion1TextBox"
        Me.DD_Kondakion1TextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Kondakion1TextBox.TabIndex = 86
        '
        'DD_Kondakion2TextBox
        '
        Me.DD_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Kondakion2TextBox.Location = New System.Drawing.Point(547, 317)
        Me.DD_Kondakion2TextBox.Name = "DD_Kondakion2TextBox"
        Me.DD_Kondakion2TextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Kondakion2TextBox.TabIndex = 88
        '
        'DD_TrisagionTextBox
        '
        Me.DD_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_TrisagionTextBox.Location = New System.Drawing.Point(547, 345)
        Me.DD_TrisagionTextBox.Name = "DD_TrisagionTextBox"
        Me.DD_TrisagionTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_TrisagionTextBox.TabIndex = 90
        '
        'DD_ProkimenonTextBox
        '
        Me.DD_ProkimenonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Prokimenon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_ProkimenonTextBox.Location = New System.Drawing.Point(547, 373)
        Me.DD_ProkimenonTextBox.Name = "DD_ProkimenonTextBox"
        Me.DD_ProkimenonTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_ProkimenonTextBox.TabIndex = 92
        '
        'DD_Liturgy_EpistleTextBox
        '
        Me.DD_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(547, 401)
        Me.DD_Liturgy_EpistleTextBox.Name = "DD_Liturgy_EpistleTextBox"
        Me.DD_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Liturgy_EpistleTextBox.TabIndex = 94
        '
        'DD_AlleluiaTextBox
        '
        Me.DD_AlleluiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Alleluia", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_AlleluiaTextBox.Location = New System.Drawing.Point(547, 429)
        Me.DD_AlleluiaTextBox.Name = "DD_AlleluiaTextBox"
        Me.DD_AlleluiaTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_AlleluiaTextBox.TabIndex = 96
        '
        'DD_Liturgy_GospelTextBox
        '
        Me.DD_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Liturgy_GospelTextBox.Location = New System.Drawing.Point(547, 457)
        Me.DD_Liturgy_GospelTextBox.Name = "DD_Liturgy_GospelTextBox"
        Me.DD_Liturgy_GospelTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Liturgy_GospelTextBox.TabIndex = 98
        '
        'DD_HirmosTextBox
        '
        Me.DD_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_HirmosTextBox.Location = New System.Drawing.Point(547, 485)
        Me.DD_HirmosTextBox.Name = "DD_HirmosTextBox"
        Me.DD_HirmosTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_HirmosTextBox.TabIndex = 100
        '
        'DD_KinonikonTextBox
        '
        Me.DD_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_KinonikonTextBox.Location = New System.Drawing.Point(547, 513)
        Me.DD_KinonikonTextBox.Name = "DD_KinonikonTextBox"
        Me.DD_KinonikonTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_KinonikonTextBox.TabIndex = 102
        '
        'DD_Post_CommunionTextBox
        '
        Me.DD_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Post_CommunionTextBox.Location = New System.Drawing.Point(547, 541)
        Me.DD_Post_CommunionTextBox.Name = "DD_Post_CommunionTextBox"
        Me.DD_Post_CommunionTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_Post_CommunionTextBox.TabIndex = 104
        '
        'DD_ApolysisTextBox
        '
        Me.DD_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_ApolysisTextBox.Location = New System.Drawing.Point(547, 569)
        Me.DD_ApolysisTextBox.Name = "DD_ApolysisTextBox"
        Me.DD_ApolysisTextBox.Size = New System.Drawing.Size(411, 22)
        Me.DD_ApolysisTextBox.TabIndex = 106
        '
        'EOTHENABindingNavigator
        '
        Me.EOTHENABindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.EOTHENABindingNavigator.BindingSource = Me.EothenaBindingSource
        Me.EOTHENABindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.EOTHENABindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.EOTHENABindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.EOTHENABindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EOTHENABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.SaveEOTHENA})
        Me.EOTHENABindingNavigator.Location = New System.Drawing.Point(1127, 521)
        Me.EOTHENABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.EOTHENABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.EOTHENABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.EOTHENABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.EOTHENABindingNavigator.Name = "EOTHENABindingNavigator"
        Me.EOTHENABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.EOTHENABindingNavigator.Size = New System.Drawing.Size(331, 27)
        Me.EOTHENABindingNavigator.TabIndex = 107
        Me.EOTHENABindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        'SaveEOTHENA
        '
        Me.SaveEOTHENA.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveEOTHENA.Image = CType(resources.GetObject("SaveEOTHENA.Image"), System.Drawing.Image)
        Me.SaveEOTHENA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveEOTHENA.Name = "SaveEOTHENA"
        Me.SaveEOTHENA.Size = New System.Drawing.Size(29, 24)
        Me.SaveEOTHENA.Text = "SAVE"
        '
        'DAILYBindingNavigator
        '
        Me.DAILYBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem2
        Me.DAILYBindingNavigator.BindingSource = Me.DailyBindingSource
        Me.DAILYBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.DAILYBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem2
        Me.DAILYBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.DAILYBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.DAILYBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.BindingNavigatorAddNewItem2, Me.BindingNavigatorDeleteItem2, Me.SaveDAILY, Me.DateTextBox})
        Me.DAILYBindingNavigator.Location = New System.Drawing.Point(94, 20)
        Me.DAILYBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.DAILYBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.DAILYBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.DAILYBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.DAILYBindingNavigator.Name = "DAILYBindingNavigator"
        Me.DAILYBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        Me.DAILYBindingNavigator.Size = New System.Drawing.Size(433, 27)
        Me.DAILYBindingNavigator.TabIndex = 108
        Me.DAILYBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem2
        '
        Me.BindingNavigatorAddNewItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem2.Image = CType(resources.GetObject("BindingNavigatorAddNewItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem2.Name = "BindingNavigatorAddNewItem2"
        Me.BindingNavigatorAddNewItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem2.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem2.Text = "Add new"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem2.Text = "of {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem2
        '
        Me.BindingNavigatorDeleteItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem2.Image = CType(resources.GetObject("BindingNavigatorDeleteItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem2.Name = "BindingNavigatorDeleteItem2"
        Me.BindingNavigatorDeleteItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem2.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem2.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem2.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem2.Text = "Move previous"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem2.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem2.Text = "Move last"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 27)
        '
        'SaveDAILY
        '
        Me.SaveDAILY.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveDAILY.Image = CType(resources.GetObject("SaveDAILY.Image"), System.Drawing.Image)
        Me.SaveDAILY.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveDAILY.Name = "SaveDAILY"
        Me.SaveDAILY.Size = New System.Drawing.Size(29, 24)
        Me.SaveDAILY.Text = "SAVE"
        '
        'DateTextBox
        '
        Me.DateTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(100, 27)
        '
        'BASIC_SHORT_CYCLES
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1616, 747)
        Me.Controls.Add(Me.DAILYBindingNavigator)
        Me.Controls.Add(Me.EOTHENABindingNavigator)
        Me.Controls.Add(DD_IndexLabel)
        Me.Controls.Add(Me.DD_IndexTextBox)
        Me.Controls.Add(DD_Antiphons_PrayerLabel)
        Me.Controls.Add(Me.DD_Antiphons_PrayerTextBox)
        Me.Controls.Add(DD_AntiphonsLabel)
        Me.Controls.Add(Me.DD_AntiphonsTextBox)
        Me.Controls.Add(DD_IsozikonLabel)
        Me.Controls.Add(Me.DD_IsozikonTextBox)
        Me.Controls.Add(DD_Troparion1Label)
        Me.Controls.Add(Me.DD_Troparion1TextBox)
        Me.Controls.Add(DD_Troparion2Label)
        Me.Controls.Add(Me.DD_Troparion2TextBox)
        Me.Controls.Add(DD_TheotokionLabel)
        Me.Controls.Add(Me.DD_TheotokionTextBox)
        Me.Controls.Add(DD_Kondakion1Label)
        Me.Controls.Add(Me.DD_Kondakion1TextBox)
        Me.Controls.Add(DD_Kondakion2Label)
        Me.Controls.Add(Me.DD_Kondakion2TextBox)
        Me.Controls.Add(DD_TrisagionLabel)
        Me.Controls.Add(Me.DD_TrisagionTextBox)
        Me.Controls.Add(DD_ProkimenonLabel)
        Me.Controls.Add(Me.DD_ProkimenonTextBox)
        Me.Controls.Add(DD_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.DD_Liturgy_EpistleTextBox)
        Me.Controls.Add(DD_AlleluiaLabel)
        Me.Controls.Add(Me.DD_AlleluiaTextBox)
        Me.Controls.Add(DD_Liturgy_GospelLabel)
        Me.Controls.Add(Me.DD_Liturgy_GospelTextBox)
        Me.Controls.Add(DD_HirmosLabel)
        Me.Controls.Add(Me.DD_HirmosTextBox)
        Me.Controls.Add(DD_KinonikonLabel)
        Me.Controls.Add(Me.DD_KinonikonTextBox)
        Me.Controls.Add(DD_Post_CommunionLabel)
        Me.Controls.Add(Me.DD_Post_CommunionTextBox)
        Me.Controls.Add(DD_ApolysisLabel)
        Me.Controls.Add(Me.DD_ApolysisTextBox)
        Me.Controls.Add(D_IndexLabel)
        Me.Controls.Add(Me.D_IndexTextBox)
        Me.Controls.Add(D_ReferenceLabel)
        Me.Controls.Add(Me.D_ReferenceTextBox)
        Me.Controls.Add(D_Antiphons_PrayerLabel)
        Me.Controls.Add(Me.D_Antiphons_PrayerTextBox)
        Me.Controls.Add(D_AntiphonsLabel)
        Me.Controls.Add(Me.D_AntiphonsTextBox)
        Me.Controls.Add(D_IsozikonLabel)
        Me.Controls.Add(Me.D_IsozikonTextBox)
        Me.Controls.Add(D_Troparion1Label)
        Me.Controls.Add(Me.D_Troparion1TextBox)
        Me.Controls.Add(D_Troparion2Label)
        Me.Controls.Add(Me.D_Troparion2TextBox)
        Me.Controls.Add(D_TheotokionLabel)
        Me.Controls.Add(Me.D_TheotokionTextBox)
        Me.Controls.Add(D_Kondakion1Label)
        Me.Controls.Add(Me.D_Kondakion1TextBox)
        Me.Controls.Add(D_Kondakion2Label)
        Me.Controls.Add(Me.D_Kondakion2TextBox)
        Me.Controls.Add(D_TrisagionLabel)
        Me.Controls.Add(Me.D_TrisagionTextBox)
        Me.Controls.Add(D_ProkimenonLabel)
        Me.Controls.Add(Me.D_ProkimenonTextBox)
        Me.Controls.Add(D_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.D_Liturgy_EpistleTextBox)
        Me.Controls.Add(D_AlleluiaLabel)
        Me.Controls.Add(Me.D_AlleluiaTextBox)
        Me.Controls.Add(D_Liturgy_GospelLabel)
        Me.Controls.Add(Me.D_Liturgy_GospelTextBox)
        Me.Controls.Add(D_HirmosLabel)
        Me.Controls.Add(Me.D_HirmosTextBox)
        Me.Controls.Add(D_KinonikonLabel)
        Me.Controls.Add(Me.D_KinonikonTextBox)
        Me.Controls.Add(D_Post_CommunionLabel)
        Me.Controls.Add(Me.D_Post_CommunionTextBox)
        Me.Controls.Add(D_ApolysisLabel)
        Me.Controls.Add(Me.D_ApolysisTextBox)
        Me.Controls.Add(EO_IndexLabel)
        Me.Controls.Add(Me.EO_IndexTextBox)
        Me.Controls.Add(EO_ReferenceLabel)
        Me.Controls.Add(Me.EO_ReferenceTextBox)
        Me.Controls.Add(EO_Orthros_GospelLabel)
        Me.Controls.Add(Me.EO_Orthros_GospelTextBox)
        Me.Controls.Add(EO_Orthros_Gospel_TextLabel)
        Me.Controls.Add(Me.EO_Orthros_Gospel_TextTextBox)
        Me.Controls.Add(OCTO_IndexLabel)
        Me.Controls.Add(Me.OCTO_IndexTextBox)
        Me.Controls.Add(OCTO_TroparionLabel)
        Me.Controls.Add(Me.OCTO_TroparionTextBox)
        Me.Controls.Add(OCTO_HypacoiLabel)
        Me.Controls.Add(Me.OCTO_HypacoiTextBox)
        Me.Controls.Add(OCTO_TheotokionLabel)
        Me.Controls.Add(Me.OCTO_TheotokionTextBox)
        Me.Controls.Add(OCTO_KondakionLabel)
        Me.Controls.Add(Me.OCTO_KondakionTextBox)
        Me.Controls.Add(OCTO_ProkimenonLabel)
        Me.Controls.Add(Me.OCTO_ProkimenonTextBox)
        Me.Controls.Add(OCTO_AlleluiaLabel)
        Me.Controls.Add(Me.OCTO_AlleluiaTextBox)
        Me.Controls.Add(OCTO_KinonikonLabel)
        Me.Controls.Add(Me.OCTO_KinonikonTextBox)
        Me.Controls.Add(OCTO_ApolysisLabel)
        Me.Controls.Add(Me.OCTO_ApolysisTextBox)
        Me.Controls.Add(OCTO_TroparionTextLabel)
        Me.Controls.Add(Me.OCTO_TroparionTextTextBox)
        Me.Controls.Add(OCTO_AntiphonsTEXTLabel)
        Me.Controls.Add(Me.OCTO_AntiphonsTEXTTextBox)
        Me.Controls.Add(OCTO_AntiphonsPRAYERLabel)
        Me.Controls.Add(Me.OCTO_AntiphonsPRAYERTextBox)
        Me.Controls.Add(Me.SaveOCTOECHOS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BASIC_SHORT_CYCLES"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "W E E K L Y   -   T O N E    and    E O T H I N A     C Y C L E S"
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OCTOECHOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveOCTOECHOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SaveOCTOECHOS.ResumeLayout(False)
        Me.SaveOCTOECHOS.PerformLayout()
        CType(Me.EothenaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EOTHENABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EOTHENABindingNavigator.ResumeLayout(False)
        Me.EOTHENABindingNavigator.PerformLayout()
        CType(Me.DAILYBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DAILYBindingNavigator.ResumeLayout(False)
        Me.DAILYBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Typiconc_QualeNorDataSet As PrineTec.typiconc_QualeNorDataSet
    Friend WithEvents OCTOECHOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OCTOECHOSTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.OCTOECHOSTableAdapter
    Friend WithEvents SaveOCTOECHOS As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OCTOECHOSSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents EothenaTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.EothenaTableAdapter
    Friend WithEvents OCTO_IndexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_TroparionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_HypacoiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_TheotokionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_KondakionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_ProkimenonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_AlleluiaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_KinonikonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_ApolysisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_TroparionTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_AntiphonsTEXTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OCTO_AntiphonsPRAYERTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EothenaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EO_IndexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EO_ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EO_Orthros_GospelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EO_Orthros_Gospel_TextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DailyTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.DailyTableAdapter
    Friend WithEvents DailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailedDailyTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedDailyTableAdapter
    Friend WithEvents D_IndexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Antiphons_PrayerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_AntiphonsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_IsozikonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Troparion1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Troparion2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_TheotokionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Kondakion1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Kondakion2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_TrisagionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_ProkimenonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Liturgy_EpistleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_AlleluiaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Liturgy_GospelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_HirmosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_KinonikonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_Post_CommunionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_ApolysisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailedDailyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DD_IndexTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Antiphons_PrayerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_AntiphonsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_IsozikonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Troparion1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Troparion2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_TheotokionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Kondakion1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Kondakion2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_TrisagionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_ProkimenonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Liturgy_EpistleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_AlleluiaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Liturgy_GospelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_HirmosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_KinonikonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_Post_CommunionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DD_ApolysisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EOTHENABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveEOTHENA As System.Windows.Forms.ToolStripButton
    Friend WithEvents DAILYBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveDAILY As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DateTextBox As System.Windows.Forms.ToolStripTextBox
End Class

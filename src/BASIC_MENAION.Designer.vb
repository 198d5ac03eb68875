<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BASIC_MENAION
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim DM_IndexLabel As System.Windows.Forms.Label
        Dim DM_AntiphonsLabel As System.Windows.Forms.Label
        Dim DM_IsozikonLabel As System.Windows.Forms.Label
        Dim DM_Troparion1Label As System.Windows.Forms.Label
        Dim DM_Troparion2Label As System.Windows.Forms.Label
        Dim DM_Troparion3Label As System.Windows.Forms.Label
        Dim DM_Kondakion1Label As System.Windows.Forms.Label
        Dim DM_Kondakion2Label As System.Windows.Forms.Label
        Dim DM_TrisagionLabel As System.Windows.Forms.Label
        Dim DM_Liturgy_EpistleLabel As System.Windows.Forms.Label
        Dim DM_Liturgy_GospelLabel As System.Windows.Forms.Label
        Dim DM_HirmosLabel As System.Windows.Forms.Label
        Dim DM_KinonikonLabel As System.Windows.Forms.Label
        Dim DM_ApolysisLabel As System.Windows.Forms.Label
        Dim DM_Field1Label As System.Windows.Forms.Label
        Dim DM_Field2Label As System.Windows.Forms.Label
        Dim DM_Field3Label As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BASIC_MENAION))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenaionBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.MenaionBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DateOfMenaion = New System.Windows.Forms.ToolStripTextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.WorkMenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.MvReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.MenaionDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DM_IndexTextBox = New System.Windows.Forms.TextBox()
        Me.DetailedMenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DM_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DM_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_TrisagionTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DM_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DM_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DM_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field3TextBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenaionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.MenaionTableAdapter()
        Me.WorkMenaionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.WorkMenaionTableAdapter()
        Me.MvReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.MvReadingsTableAdapter()
        Me.DetailedMenaionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedMenaionTableAdapter()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        DM_IndexLabel = New System.Windows.Forms.Label()
        DM_AntiphonsLabel = New System.Windows.Forms.Label()
        DM_IsozikonLabel = New System.Windows.Forms.Label()
        DM_Troparion1Label = New System.Windows.Forms.Label()
        DM_Troparion2Label = New System.Windows.Forms.Label()
        DM_Troparion3Label = New System.Windows.Forms.Label()
        DM_Kondakion1Label = New System.Windows.Forms.Label()
        DM_Kondakion2Label = New System.Windows.Forms.Label()
        DM_TrisagionLabel = New System.Windows.Forms.Label()
        DM_Liturgy_EpistleLabel = New System.Windows.Forms.Label()
        DM_Liturgy_GospelLabel = New System.Windows.Forms.Label()
        DM_HirmosLabel = New System.Windows.Forms.Label()
        DM_KinonikonLabel = New System.Windows.Forms.Label()
        DM_ApolysisLabel = New System.Windows.Forms.Label()
        DM_Field1Label = New System.Windows.Forms.Label()
        DM_Field2Label = New System.Windows.Forms.Label()
        DM_Field3Label = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        CType(Me.MenaionBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenaionBindingNavigator.SuspendLayout()
        CType(Me.MenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkMenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MvReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenaionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedMenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(818, 42)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(57, 16)
        Label1.TabIndex = 144
        Label1.Text = "M-Index:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(856, 720)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(21, 16)
        Label2.TabIndex = 134
        Label2.Text = "Id:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(741, 485)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(133, 16)
        Label3.TabIndex = 114
        Label3.Text = "M-Special Blessings:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(808, 742)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(66, 16)
        Label4.TabIndex = 136
        Label4.Text = "Cellength:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(799, 463)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(77, 16)
        Label5.TabIndex = 112
        Label5.Text = "M-Apolysis:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(826, 764)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(51, 16)
        Label6.TabIndex = 138
        Label6.Text = "Middle:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(745, 441)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(126, 16)
        Label7.TabIndex = 110
        Label7.Text = "M-Post Communion:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(823, 786)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(52, 16)
        Label8.TabIndex = 140
        Label8.Text = "Bottom:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(789, 419)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(83, 16)
        Label9.TabIndex = 108
        Label9.Text = "M-Kinonikon:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(794, 808)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(81, 16)
        Label10.TabIndex = 142
        Label10.Text = "Class Feast:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(807, 397)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(68, 16)
        Label11.TabIndex = 106
        Label11.Text = "M-Hirmos:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(812, 514)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(63, 16)
        Label12.TabIndex = 116
        Label12.Text = "mv Index:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(759, 375)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(111, 16)
        Label13.TabIndex = 104
        Label13.Text = "M-Liturgy Gospel:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(784, 536)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(90, 16)
        Label14.TabIndex = 118
        Label14.Text = "mv Reading1:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(762, 353)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(108, 16)
        Label15.TabIndex = 102
        Label15.Text = "M-Liturgy Epistle:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(784, 558)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(90, 16)
        Label16.TabIndex = 120
        Label16.Text = "mv Reading2:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(792, 331)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(82, 16)
        Label17.TabIndex = 100
        Label17.Text = "M-Trisagion:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(784, 580)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(90, 16)
        Label18.TabIndex = 122
        Label18.Text = "mv Reading3:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(776, 309)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(96, 16)
        Label19.TabIndex = 98
        Label19.Text = "M-Kondakion2:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(784, 602)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(90, 16)
        Label20.TabIndex = 124
        Label20.Text = "mv Reading4:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(776, 287)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(96, 16)
        Label21.TabIndex = 96
        Label21.Text = "M-Kondakion1:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(784, 624)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(90, 16)
        Label22.TabIndex = 126
        Label22.Text = "mv Reading5:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(781, 265)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(91, 16)
        Label23.TabIndex = 94
        Label23.Text = "M-Troparion3:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(784, 646)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(90, 16)
        Label24.TabIndex = 128
        Label24.Text = "mv Reading6:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(781, 243)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(91, 16)
        Label25.TabIndex = 92
        Label25.Text = "M-Troparion2:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(784, 668)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(90, 16)
        Label26.TabIndex = 130
        Label26.Text = "mv Reading7:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(781, 221)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(91, 16)
        Label27.TabIndex = 90
        Label27.Text = "M-Troparion1:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(784, 690)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(90, 16)
        Label28.TabIndex = 132
        Label28.Text = "mv Reading8:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(800, 199)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(74, 16)
        Label29.TabIndex = 88
        Label29.Text = "M-Isozikon:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(788, 177)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(84, 16)
        Label30.TabIndex = 86
        Label30.Text = "M-Antiphons:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(772, 155)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(99, 16)
        Label31.TabIndex = 84
        Label31.Text = "M-Liturgy Type:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(785, 67)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(88, 16)
        Label32.TabIndex = 76
        Label32.Text = "M-Reference:"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(754, 133)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(115, 16)
        Label33.TabIndex = 82
        Label33.Text = "M-Orthros Gospel:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(816, 89)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(59, 16)
        Label34.TabIndex = 78
        Label34.Text = "M-Feast:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(817, 111)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(59, 16)
        Label35.TabIndex = 80
        Label35.Text = "M-Class:"
        '
        'DM_IndexLabel
        '
        DM_IndexLabel.AutoSize = True
        DM_IndexLabel.Location = New System.Drawing.Point(1158, 42)
        DM_IndexLabel.Name = "DM_IndexLabel"
        DM_IndexLabel.Size = New System.Drawing.Size(68, 16)
        DM_IndexLabel.TabIndex = 145
        DM_IndexLabel.Text = "d M-Index:"
        '
        'DM_AntiphonsLabel
        '
        DM_AntiphonsLabel.AutoSize = True
        DM_AntiphonsLabel.Location = New System.Drawing.Point(1131, 177)
        DM_AntiphonsLabel.Name = "DM_AntiphonsLabel"
        DM_AntiphonsLabel.Size = New System.Drawing.Size(95, 16)
        DM_AntiphonsLabel.TabIndex = 147
        DM_AntiphonsLabel.Text = "d M-Antiphons:"
        '
        'DM_IsozikonLabel
        '
        DM_IsozikonLabel.AutoSize = True
        DM_IsozikonLabel.Location = New System.Drawing.Point(1141, 199)
        DM_IsozikonLabel.Name = "DM_IsozikonLabel"
        DM_IsozikonLabel.Size = New System.Drawing.Size(85, 16)
        DM_IsozikonLabel.TabIndex = 149
        DM_IsozikonLabel.Text = "d M-Isozikon:"
        '
        'DM_Troparion1Label
        '
        DM_Troparion1Label.AutoSize = True
        DM_Troparion1Label.Location = New System.Drawing.Point(1124, 221)
        DM_Troparion1Label.Name = "DM_Troparion1Label"
        DM_Troparion1Label.Size = New System.Drawing.Size(102, 16)
        DM_Troparion1Label.TabIndex = 151
        DM_Troparion1Label.Text = "d M-Troparion1:"
        '
        'DM_Troparion2Label
        '
        DM_Troparion2Label.AutoSize = True
        DM_Troparion2Label.Location = New System.Drawing.Point(1124, 243)
        DM_Troparion2Label.Name = "DM_Troparion2Label"
        DM_Troparion2Label.Size = New System.Drawing.Size(102, 16)
        DM_Troparion2Label.TabIndex = 153
        DM_Troparion2Label.Text = "d M-Troparion2:"
        '
        'DM_Troparion3Label
        '
        DM_Troparion3Label.AutoSize = True
        DM_Troparion3Label.Location = New System.Drawing.Point(1124, 265)
        DM_Troparion3Label.Name = "DM_Troparion3Label"
        DM_Troparion3Label.Size = New System.Drawing.Size(102, 16)
        DM_Troparion3Label.TabIndex = 155
        DM_Troparion3Label.Text = "d M-Troparion3:"
        '
        'DM_Kondakion1Label
        '
        DM_Kondakion1Label.AutoSize = True
        DM_Kondakion1Label.Location = New System.Drawing.Point(1119, 287)
        DM_Kondakion1Label.Name = "DM_Kondakion1Label"
        DM_Kondakion1Label.Size = New System.Drawing.Size(107, 16)
        DM_Kondakion1Label.TabIndex = 157
        DM_Kondakion1Label.Text = "d M-Kondakion1:"
        '
        'DM_Kondakion2Label
        '
        DM_Kondakion2Label.AutoSize = True
        DM_Kondakion2Label.Location = New System.Drawing.Point(1119, 309)
        DM_Kondakion2Label.Name = "DM_Kondakion2Label"
        DM_Kondakion2Label.Size = New System.Drawing.Size(107, 16)
        DM_Kondakion2Label.TabIndex = 159
        DM_Kondakion2Label.Text = "d M-Kondakion2:"
        '
        'DM_TrisagionLabel
        '
        DM_TrisagionLabel.AutoSize = True
        DM_TrisagionLabel.Location = New System.Drawing.Point(1133, 331)
        DM_TrisagionLabel.Name = "DM_TrisagionLabel"
        DM_TrisagionLabel.Size = New System.Drawing.Size(93, 16)
        DM_TrisagionLabel.TabIndex = 161
        DM_TrisagionLabel.Text = "d M-Trisagion:"
        '
        'DM_Liturgy_EpistleLabel
        '
        DM_Liturgy_EpistleLabel.AutoSize = True
        DM_Liturgy_EpistleLabel.Location = New System.Drawing.Point(1107, 353)
        DM_Liturgy_EpistleLabel.Name = "DM_Liturgy_EpistleLabel"
        DM_Liturgy_EpistleLabel.Size = New System.Drawing.Size(119, 16)
        DM_Liturgy_EpistleLabel.TabIndex = 163
        DM_Liturgy_EpistleLabel.Text = "d M-Liturgy Epistle:"
        '
        'DM_Liturgy_GospelLabel
        '
        DM_Liturgy_GospelLabel.AutoSize = True
        DM_Liturgy_GospelLabel.Location = New System.Drawing.Point(1104, 375)
        DM_Liturgy_GospelLabel.Name = "DM_Liturgy_GospelLabel"
        DM_Liturgy_GospelLabel.Size = New System.Drawing.Size(122, 16)
        DM_Liturgy_GospelLabel.TabIndex = 165
        DM_Liturgy_GospelLabel.Text = "d M-Liturgy Gospel:"
        '
        'DM_HirmosLabel
        '
        DM_HirmosLabel.AutoSize = True
        DM_HirmosLabel.Location = New System.Drawing.Point(1147, 397)
        DM_HirmosLabel.Name = "DM_HirmosLabel"
        DM_HirmosLabel.Size = New System.Drawing.Size(79, 16)
        DM_HirmosLabel.TabIndex = 167
        DM_HirmosLabel.Text = "d M-Hirmos:"
        '
        'DM_KinonikonLabel
        '
        DM_KinonikonLabel.AutoSize = True
        DM_KinonikonLabel.Location = New System.Drawing.Point(1132, 419)
        DM_KinonikonLabel.Name = "DM_KinonikonLabel"
        DM_KinonikonLabel.Size = New System.Drawing.Size(94, 16)
        DM_KinonikonLabel.TabIndex = 169
        DM_KinonikonLabel.Text = "d M-Kinonikon:"
        '
        'DM_ApolysisLabel
        '
        DM_ApolysisLabel.AutoSize = True
        DM_ApolysisLabel.Location = New System.Drawing.Point(1138, 463)
        DM_ApolysisLabel.Name = "DM_ApolysisLabel"
        DM_ApolysisLabel.Size = New System.Drawing.Size(88, 16)
        DM_ApolysisLabel.TabIndex = 171
        DM_ApolysisLabel.Text = "d M-Apolysis:"
        '
        'DM_Field1Label
        '
        DM_Field1Label.AutoSize = True
        DM_Field1Label.Location = New System.Drawing.Point(1153, 133)
        DM_Field1Label.Name = "DM_Field1Label"
        DM_Field1Label.Size = New System.Drawing.Size(73, 16)
        DM_Field1Label.TabIndex = 173
        DM_Field1Label.Text = "d M-Field1:"
        '
        'DM_Field2Label
        '
        DM_Field2Label.AutoSize = True
        DM_Field2Label.Location = New System.Drawing.Point(1153, 155)
        DM_Field2Label.Name = "DM_Field2Label"
        DM_Field2Label.Size = New System.Drawing.Size(73, 16)
        DM_Field2Label.TabIndex = 175
        DM_Field2Label.Text = "d M-Field2:"
        '
        'DM_Field3Label
        '
        DM_Field3Label.AutoSize = True
        DM_Field3Label.Location = New System.Drawing.Point(1153, 518)
        DM_Field3Label.Name = "DM_Field3Label"
        DM_Field3Label.Size = New System.Drawing.Size(73, 16)
        DM_Field3Label.TabIndex = 177
        DM_Field3Label.Text = "d M-Field3:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(1387, 133)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(122, 16)
        Label36.TabIndex = 179
        Label36.Text = "ORTHROS Gospel"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(1446, 155)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(63, 16)
        Label37.TabIndex = 180
        Label37.Text = "PRAYER"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(1431, 518)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(78, 16)
        Label38.TabIndex = 181
        Label38.Text = "PETITIONS"
        '
        'MenaionBindingNavigator
        '
        Me.MenaionBindingNavigator.AddNewItem = Nothing
        Me.MenaionBindingNavigator.BindingSource = Me.MenaionBindingSource
        Me.MenaionBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MenaionBindingNavigator.DeleteItem = Nothing
        Me.MenaionBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenaionBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.MenaionBindingNavigatorSaveItem, Me.DateOfMenaion})
        Me.MenaionBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MenaionBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MenaionBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MenaionBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MenaionBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MenaionBindingNavigator.Name = "MenaionBindingNavigator"
        Me.MenaionBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MenaionBindingNavigator.Size = New System.Drawing.Size(1539, 27)
        Me.MenaionBindingNavigator.TabIndex = 0
        Me.MenaionBindingNavigator.Text = "BindingNavigator1"
        '
        'MenaionBindingSource
        '
        Me.MenaionBindingSource.DataMember = "Menaion"
        Me.MenaionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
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
        'MenaionBindingNavigatorSaveItem
        '
        Me.MenaionBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MenaionBindingNavigatorSaveItem.Image = CType(resources.GetObject("MenaionBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MenaionBindingNavigatorSaveItem.Name = "MenaionBindingNavigatorSaveItem"
        Me.MenaionBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.MenaionBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DateOfMenaion
        '
        Me.DateOfMenaion.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateOfMenaion.Name = "DateOfMenaion"
        Me.DateOfMenaion.Size = New System.Drawing.Size(100, 27)
        Me.DateOfMenaion.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(890, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 22)
        Me.TextBox1.TabIndex = 75
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Location = New System.Drawing.Point(890, 482)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(194, 22)
        Me.TextBox2.TabIndex = 115
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Id", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox3.Location = New System.Drawing.Point(890, 717)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(50, 22)
        Me.TextBox3.TabIndex = 135
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WorkMenaionBindingSource
        '
        Me.WorkMenaionBindingSource.DataMember = "WorkMenaion"
        Me.WorkMenaionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox4.Location = New System.Drawing.Point(890, 460)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(194, 22)
        Me.TextBox4.TabIndex = 113
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Cellength", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox5.Location = New System.Drawing.Point(890, 739)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(50, 22)
        Me.TextBox5.TabIndex = 137
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(890, 438)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(194, 22)
        Me.TextBox6.TabIndex = 111
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Middle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox7.Location = New System.Drawing.Point(890, 761)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(194, 22)
        Me.TextBox7.TabIndex = 139
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox8.Location = New System.Drawing.Point(890, 416)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(194, 22)
        Me.TextBox8.TabIndex = 109
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Bottom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox9.Location = New System.Drawing.Point(890, 783)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(194, 22)
        Me.TextBox9.TabIndex = 141
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox10.Location = New System.Drawing.Point(890, 394)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(194, 22)
        Me.TextBox10.TabIndex = 107
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "ClassFeast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox11.Location = New System.Drawing.Point(890, 805)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(50, 22)
        Me.TextBox11.TabIndex = 143
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox12.Location = New System.Drawing.Point(890, 372)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(194, 22)
        Me.TextBox12.TabIndex = 105
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox13.Location = New System.Drawing.Point(890, 511)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(50, 22)
        Me.TextBox13.TabIndex = 117
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MvReadingsBindingSource
        '
        Me.MvReadingsBindingSource.DataMember = "mvReadings"
        Me.MvReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox14.Location = New System.Drawing.Point(890, 350)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(194, 22)
        Me.TextBox14.TabIndex = 103
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox15.Location = New System.Drawing.Point(890, 533)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(194, 22)
        Me.TextBox15.TabIndex = 119
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox16.Location = New System.Drawing.Point(890, 328)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(194, 22)
        Me.TextBox16.TabIndex = 101
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox17.Location = New System.Drawing.Point(890, 555)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(194, 22)
        Me.TextBox17.TabIndex = 121
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox18.Location = New System.Drawing.Point(890, 306)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(194, 22)
        Me.TextBox18.TabIndex = 99
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox19.Location = New System.Drawing.Point(890, 577)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(194, 22)
        Me.TextBox19.TabIndex = 123
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox20.Location = New System.Drawing.Point(890, 284)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(194, 22)
        Me.TextBox20.TabIndex = 97
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox21.Location = New System.Drawing.Point(890, 599)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(194, 22)
        Me.TextBox21.TabIndex = 125
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox22.Location = New System.Drawing.Point(890, 262)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(194, 22)
        Me.TextBox22.TabIndex = 95
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox23.Location = New System.Drawing.Point(890, 621)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(194, 22)
        Me.TextBox23.TabIndex = 127
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox24.Location = New System.Drawing.Point(890, 240)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(194, 22)
        Me.TextBox24.TabIndex = 93
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox25.Location = New System.Drawing.Point(890, 643)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(194, 22)
        Me.TextBox25.TabIndex = 129
        '
        'TextBox26
        '
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox26.Location = New System.Drawing.Point(890, 218)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(194, 22)
        Me.TextBox26.TabIndex = 91
        '
        'TextBox27
        '
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox27.Location = New System.Drawing.Point(890, 665)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(194, 22)
        Me.TextBox27.TabIndex = 131
        '
        'TextBox28
        '
        Me.TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox28.Location = New System.Drawing.Point(890, 196)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(194, 22)
        Me.TextBox28.TabIndex = 89
        '
        'TextBox29
        '
        Me.TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox29.Location = New System.Drawing.Point(890, 687)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(194, 22)
        Me.TextBox29.TabIndex = 133
        '
        'TextBox30
        '
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox30.Location = New System.Drawing.Point(890, 174)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(194, 22)
        Me.TextBox30.TabIndex = 87
        '
        'TextBox31
        '
        Me.TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Type", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox31.Location = New System.Drawing.Point(890, 152)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(194, 22)
        Me.TextBox31.TabIndex = 85
        '
        'TextBox32
        '
        Me.TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox32.Location = New System.Drawing.Point(890, 130)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(194, 22)
        Me.TextBox32.TabIndex = 83
        '
        'TextBox33
        '
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Reference", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox33.Location = New System.Drawing.Point(890, 64)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(50, 22)
        Me.TextBox33.TabIndex = 77
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox34.Location = New System.Drawing.Point(890, 108)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(50, 22)
        Me.TextBox34.TabIndex = 81
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox35.Location = New System.Drawing.Point(890, 86)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(619, 22)
        Me.TextBox35.TabIndex = 79
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenaionDataGridView
        '
        Me.MenaionDataGridView.AllowUserToAddRows = False
        Me.MenaionDataGridView.AllowUserToDeleteRows = False
        Me.MenaionDataGridView.AllowUserToResizeColumns = False
        Me.MenaionDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.MenaionDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.MenaionDataGridView.AutoGenerateColumns = False
        Me.MenaionDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.MenaionDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MenaionDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.MenaionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MenaionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.MenaionDataGridView.DataSource = Me.MenaionBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MenaionDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.MenaionDataGridView.Location = New System.Drawing.Point(12, 42)
        Me.MenaionDataGridView.Name = "MenaionDataGridView"
        Me.MenaionDataGridView.RowHeadersVisible = False
        Me.MenaionDataGridView.RowHeadersWidth = 51
        Me.MenaionDataGridView.RowTemplate.Height = 24
        Me.MenaionDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MenaionDataGridView.Size = New System.Drawing.Size(712, 783)
        Me.MenaionDataGridView.TabIndex = 145
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "M-Index"
        Me.DataGridViewTextBoxColumn1.HeaderText = "M-Index"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "M-Feast"
        Me.DataGridViewTextBoxColumn3.HeaderText = "M-Feast"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 450
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "M-Class"
        Me.DataGridViewTextBoxColumn4.HeaderText = "M-Class"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DM_IndexTextBox
        '
        Me.DM_IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_IndexTextBox.Location = New System.Drawing.Point(1240, 39)
        Me.DM_IndexTextBox.Name = "DM_IndexTextBox"
        Me.DM_IndexTextBox.Size = New System.Drawing.Size(50, 22)
        Me.DM_IndexTextBox.TabIndex = 146
        Me.DM_IndexTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DetailedMenaionBindingSource
        '
        Me.DetailedMenaionBindingSource.DataMember = "DetailedMenaion"
        Me.DetailedMenaionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DM_AntiphonsTextBox
        '
        Me.DM_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_AntiphonsTextBox.Location = New System.Drawing.Point(1240, 174)
        Me.DM_AntiphonsTextBox.Name = "DM_AntiphonsTextBox"
        Me.DM_AntiphonsTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_AntiphonsTextBox.TabIndex = 148
        '
        'DM_IsozikonTextBox
        '
        Me.DM_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_IsozikonTextBox.Location = New System.Drawing.Point(1240, 196)
        Me.DM_IsozikonTextBox.Name = "DM_IsozikonTextBox"
        Me.DM_IsozikonTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_IsozikonTextBox.TabIndex = 150
        '
        'DM_Troparion1TextBox
        '
        Me.DM_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Troparion1TextBox.Location = New System.Drawing.Point(1240, 218)
        Me.DM_Troparion1TextBox.Name = "DM_Troparion1TextBox"
        Me.DM_Troparion1TextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Troparion1TextBox.TabIndex = 152
        '
        'DM_Troparion2TextBox
        '
        Me.DM_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Troparion2TextBox.Location = New System.Drawing.Point(1240, 240)
        Me.DM_Troparion2TextBox.Name = "DM_Troparion2TextBox"
        Me.DM_Troparion2TextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Troparion2TextBox.TabIndex = 154
        '
        'DM_Troparion3TextBox
        '
        Me.DM_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Troparion3TextBox.Location = New System.Drawing.Point(1240, 262)
        Me.DM_Troparion3TextBox.Name = "DM_Troparion3TextBox"
        Me.DM_Troparion3TextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Troparion3TextBox.TabIndex = 156
        '
        'DM_Kondakion1TextBox
        '
        Me.DM_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Kondakion1TextBox.Location = New System.Drawing.Point(1240, 284)
        Me.DM_Kondakion1TextBox.Name = "DM_Kondakion1TextBox"
        Me.DM_Kondakion1TextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Kondakion1TextBox.TabIndex = 158
        '
        'DM_Kondakion2TextBox
        '
        Me.DM_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Kondakion2TextBox.Location = New System.Drawing.Point(1240, 306)
        Me.DM_Kondakion2TextBox.Name = "DM_Kondakion2TextBox"
        Me.DM_Kondakion2TextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Kondakion2TextBox.TabIndex = 160
        '
        'DM_TrisagionTextBox
        '
        Me.DM_TrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Trisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_TrisagionTextBox.Location = New System.Drawing.Point(1240, 328)
        Me.DM_TrisagionTextBox.Name = "DM_TrisagionTextBox"
        Me.DM_TrisagionTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_TrisagionTextBox.TabIndex = 162
        '
        'DM_Liturgy_EpistleTextBox
        '
        Me.DM_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Liturgy_EpistleTextBox.Location = New System.Drawing.Point(1240, 350)
        Me.DM_Liturgy_EpistleTextBox.Name = "DM_Liturgy_EpistleTextBox"
        Me.DM_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Liturgy_EpistleTextBox.TabIndex = 164
        '
        'DM_Liturgy_GospelTextBox
        '
        Me.DM_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Liturgy_GospelTextBox.Location = New System.Drawing.Point(1240, 372)
        Me.DM_Liturgy_GospelTextBox.Name = "DM_Liturgy_GospelTextBox"
        Me.DM_Liturgy_GospelTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_Liturgy_GospelTextBox.TabIndex = 166
        '
        'DM_HirmosTextBox
        '
        Me.DM_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_HirmosTextBox.Location = New System.Drawing.Point(1240, 394)
        Me.DM_HirmosTextBox.Name = "DM_HirmosTextBox"
        Me.DM_HirmosTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_HirmosTextBox.TabIndex = 168
        '
        'DM_KinonikonTextBox
        '
        Me.DM_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_KinonikonTextBox.Location = New System.Drawing.Point(1240, 416)
        Me.DM_KinonikonTextBox.Name = "DM_KinonikonTextBox"
        Me.DM_KinonikonTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_KinonikonTextBox.TabIndex = 170
        '
        'DM_ApolysisTextBox
        '
        Me.DM_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_ApolysisTextBox.Location = New System.Drawing.Point(1240, 460)
        Me.DM_ApolysisTextBox.Name = "DM_ApolysisTextBox"
        Me.DM_ApolysisTextBox.Size = New System.Drawing.Size(269, 22)
        Me.DM_ApolysisTextBox.TabIndex = 172
        '
        'DM_Field1TextBox
        '
        Me.DM_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Field1TextBox.Location = New System.Drawing.Point(1240, 130)
        Me.DM_Field1TextBox.Name = "DM_Field1TextBox"
        Me.DM_Field1TextBox.Size = New System.Drawing.Size(141, 22)
        Me.DM_Field1TextBox.TabIndex = 174
        '
        'DM_Field2TextBox
        '
        Me.DM_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Field2TextBox.Location = New System.Drawing.Point(1240, 152)
        Me.DM_Field2TextBox.Name = "DM_Field2TextBox"
        Me.DM_Field2TextBox.Size = New System.Drawing.Size(200, 22)
        Me.DM_Field2TextBox.TabIndex = 176
        '
        'DM_Field3TextBox
        '
        Me.DM_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Field3TextBox.Location = New System.Drawing.Point(1240, 515)
        Me.DM_Field3TextBox.Name = "DM_Field3TextBox"
        Me.DM_Field3TextBox.Size = New System.Drawing.Size(185, 22)
        Me.DM_Field3TextBox.TabIndex = 178
        '
        'MenaionTableAdapter
        '
        Me.MenaionTableAdapter.ClearBeforeFill = True
        '
        'WorkMenaionTableAdapter
        '
        Me.WorkMenaionTableAdapter.ClearBeforeFill = True
        '
        'MvReadingsTableAdapter
        '
        Me.MvReadingsTableAdapter.ClearBeforeFill = True
        '
        'DetailedMenaionTableAdapter
        '
        Me.DetailedMenaionTableAdapter.ClearBeforeFill = True
        '
        'BASIC_MENAION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1539, 1001)
        Me.Controls.Add(Label38)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Label36)
        Me.Controls.Add(DM_IndexLabel)
        Me.Controls.Add(Me.DM_IndexTextBox)
        Me.Controls.Add(DM_AntiphonsLabel)
        Me.Controls.Add(Me.DM_AntiphonsTextBox)
        Me.Controls.Add(DM_IsozikonLabel)
        Me.Controls.Add(Me.DM_IsozikonTextBox)
        Me.Controls.Add(DM_Troparion1Label)
        Me.Controls.Add(Me.DM_Troparion1TextBox)
        Me.Controls.Add(DM_Troparion2Label)
        Me.Controls.Add(Me.DM_Troparion2TextBox)
        Me.Controls.Add(DM_Troparion3Label)
        Me.Controls.Add(Me.DM_Troparion3TextBox)
        Me.Controls.Add(DM_Kondakion1Label)
        Me.Controls.Add(Me.DM_Kondakion1TextBox)
        Me.Controls.Add(DM_Kondakion2Label)
        Me.Controls.Add(Me.DM_Kondakion2TextBox)
        Me.Controls.Add(DM_TrisagionLabel)
        Me.Controls.Add(Me.DM_TrisagionTextBox)
        Me.Controls.Add(DM_Liturgy_EpistleLabel)
        Me.Controls.Add(Me.DM_Liturgy_EpistleTextBox)
        Me.Controls.Add(DM_Liturgy_GospelLabel)
        Me.Controls.Add(Me.DM_Liturgy_GospelTextBox)
        Me.Controls.Add(DM_HirmosLabel)
        Me.Controls.Add(Me.DM_HirmosTextBox)
        Me.Controls.Add(DM_KinonikonLabel)
        Me.Controls.Add(Me.DM_KinonikonTextBox)
        Me.Controls.Add(DM_ApolysisLabel)
        Me.Controls.Add(Me.DM_ApolysisTextBox)
        Me.Controls.Add(DM_Field1Label)
        Me.Controls.Add(Me.DM_Field1TextBox)
        Me.Controls.Add(DM_Field2Label)
        Me.Controls.Add(Me.DM_Field2TextBox)
        Me.Controls.Add(DM_Field3Label)
        Me.Controls.Add(Me.DM_Field3TextBox)
        Me.Controls.Add(Me.MenaionDataGridView)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Label22)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Label26)
        Me.Controls.Add(Label27)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Label28)
        Me.Controls.Add(Label29)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Label30)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Label31)
        Me.Controls.Add(Label32)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Label33)
        Me.Controls.Add(Label34)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Label35)
        Me.Controls.Add(Me.MenaionBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BASIC_MENAION"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "M E N A I O N     D A T A"
        CType(Me.MenaionBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenaionBindingNavigator.ResumeLayout(False)
        Me.MenaionBindingNavigator.PerformLayout()
        CType(Me.MenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkMenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MvReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenaionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedMenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenaionBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenaionBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents MenaionDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DM_IndexTextBox As TextBox
    Friend WithEvents DM_AntiphonsTextBox As TextBox
    Friend WithEvents DM_IsozikonTextBox As TextBox
    Friend WithEvents DM_Troparion1TextBox As TextBox
    Friend WithEvents DM_Troparion2TextBox As TextBox
    Friend WithEvents DM_Troparion3TextBox As TextBox
    Friend WithEvents DM_Kondakion1TextBox As TextBox
    Friend WithEvents DM_Kondakion2TextBox As TextBox
    Friend WithEvents DM_TrisagionTextBox As TextBox
    Friend WithEvents DM_Liturgy_EpistleTextBox As TextBox
    Friend WithEvents DM_Liturgy_GospelTextBox As TextBox
    Friend WithEvents DM_HirmosTextBox As TextBox
    Friend WithEvents DM_KinonikonTextBox As TextBox
    Friend WithEvents DM_ApolysisTextBox As TextBox
    Friend WithEvents DM_Field1TextBox As TextBox
    Friend WithEvents DM_Field2TextBox As TextBox
    Friend WithEvents DM_Field3TextBox As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DateOfMenaion As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Typiconc_QualeNorDataSet As PrineTec.typiconc_QualeNorDataSet
    Friend WithEvents MenaionBindingSource As BindingSource
    Friend WithEvents MenaionTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.MenaionTableAdapter
    Friend WithEvents WorkMenaionBindingSource As BindingSource
    Friend WithEvents WorkMenaionTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.WorkMenaionTableAdapter
    Friend WithEvents MvReadingsBindingSource As BindingSource
    Friend WithEvents MvReadingsTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.MvReadingsTableAdapter
    Friend WithEvents DetailedMenaionBindingSource As BindingSource
    Friend WithEvents DetailedMenaionTableAdapter As PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedMenaionTableAdapter
End Class

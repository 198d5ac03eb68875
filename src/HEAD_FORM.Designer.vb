Partial Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenaionBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents MenaionBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CalendarPanel As Panel
    Friend WithEvents DatePicker As DateTimePicker
    Friend WithEvents MinusOneWeek As Button
    Friend WithEvents PlusOneYear As Button
    Friend WithEvents PlusOneWeek As Button
    Friend WithEvents MinusOneDay As Button
    Friend WithEvents PlusOneDay As Button
    Friend WithEvents MinusOneYear As Button
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents CalendarToneBox As TextBox
    Friend WithEvents DayPanel As Panel
    Friend WithEvents MakeXMLBtn As Button
    Friend WithEvents FIND_OCCURENCES As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MakeExcelFile As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents MainTabControl As TabControl
    Friend WithEvents NQ14TextBox As TextBox
    Friend WithEvents NQ13TextBox As TextBox
    Friend WithEvents NQ12TextBox As TextBox
    Friend WithEvents NQ11TextBox As TextBox
    Friend WithEvents NQ10TextBox As TextBox
    Friend WithEvents NQ9TextBox As TextBox
    Friend WithEvents NQ8TextBox As TextBox
    Friend WithEvents NQ7TextBox As TextBox
    Friend WithEvents NQ6TextBox As TextBox
    Friend WithEvents NQ5TextBox As TextBox
    Friend WithEvents NQ4TextBox As TextBox
    Friend WithEvents SQ1TextBox As TextBox
    Friend WithEvents SQ2TextBox As TextBox
    Friend WithEvents SQ3TextBox As TextBox
    Friend WithEvents SQ4TextBox As TextBox
    Friend WithEvents SQ5TextBox As TextBox
    Friend WithEvents SQ7TextBox As TextBox
    Friend WithEvents SQ8TextBox As TextBox
    Friend WithEvents SQ9TextBox As TextBox
    Friend WithEvents SQ10TextBox As TextBox
    Friend WithEvents SQ11TextBox As TextBox
    Friend WithEvents SQ12TextBox As TextBox
    Friend WithEvents SQ13TextBox As TextBox
    Friend WithEvents CalendarGospelBox As TextBox
    Friend WithEvents CalendarEpistleBox As TextBox
    Friend WithEvents CalendarOrthrosBox As TextBox
    Friend WithEvents CalendarBottomBox As TextBox
    Friend WithEvents CalendarMiddleBox As TextBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents EastrDte As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents PRINTtypiconBTN As Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents Liturgy_Face As myRichTextBoxEx
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents AfterCrossBindingSource As BindingSource
    Friend WithEvents AfterCrossTableAdapter As typiconc_QualeNorDataSetTableAdapters.AfterCrossTableAdapter

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.LOGPlatformTextBox = New System.Windows.Forms.TextBox()
        Me.GoFast_Abstinence = New System.Windows.Forms.TextBox()
        Me.GoPetitions = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.CalculatedTableBindingSource = New PrineTec.myBindingSourceEx(Me.components)
        Me.CalculatedTableTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.CalculatedTableTableAdapter()
        Me.CALidTextBox = New System.Windows.Forms.TextBox()
        Me.MenaionQTextBox = New System.Windows.Forms.TextBox()
        Me.TriodionQTextBox = New System.Windows.Forms.TextBox()
        Me.AfterCrossQTextBox = New System.Windows.Forms.TextBox()
        Me.DayQTextBox = New System.Windows.Forms.TextBox()
        Me.LiturgyCALTextBox = New System.Windows.Forms.TextBox()
        Me.IsozikonCALTextBox = New System.Windows.Forms.TextBox()
        Me.KondakionCALTextBox = New System.Windows.Forms.TextBox()
        Me.TrisagionQTextBox = New System.Windows.Forms.TextBox()
        Me.HirmosCalTextBox = New System.Windows.Forms.TextBox()
        Me.ApolysisCALTextBox = New System.Windows.Forms.TextBox()
        Me.AscetismCALTextBox = New System.Windows.Forms.TextBox()
        Me.FastIndex = New System.Windows.Forms.TextBox()
        Me.PetitionsIndex = New System.Windows.Forms.TextBox()
        Me.OrthrosIndex = New System.Windows.Forms.TextBox()
        Me.SpecialIndex = New System.Windows.Forms.TextBox()
        Me.ApolysisIndex = New System.Windows.Forms.TextBox()
        Me.PostCIndex = New System.Windows.Forms.TextBox()
        Me.KinonikonIndex = New System.Windows.Forms.TextBox()
        Me.HirmosIndex = New System.Windows.Forms.TextBox()
        Me.GospelIndex = New System.Windows.Forms.TextBox()
        Me.EpistleIndex = New System.Windows.Forms.TextBox()
        Me.TrisagionIndex = New System.Windows.Forms.TextBox()
        Me.KondakionIndex = New System.Windows.Forms.TextBox()
        Me.AntiphonIndex = New System.Windows.Forms.TextBox()
        Me.LiturgyIndex = New System.Windows.Forms.TextBox()
        Me.TitularIndex = New System.Windows.Forms.TextBox()
        Me.Trop3Index = New System.Windows.Forms.TextBox()
        Me.Trop2Index = New System.Windows.Forms.TextBox()
        Me.Trop1Index = New System.Windows.Forms.TextBox()
        Me.IsozikonIndex = New System.Windows.Forms.TextBox()
        Me.SaveCHECKERBOARD = New System.Windows.Forms.Button()
        Me.TRISAGIONtextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRISAGIONtextTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TRISAGIONtextTableAdapter()
        Me.IndexTextBox = New System.Windows.Forms.TextBox()
        Me.TrisagionINDEXTextBox = New System.Windows.Forms.TextBox()
        Me.TrisagionTXTTextBox = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.CheckerBoardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckerBoardTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter()
        Me.MenaionBindingSource = New PrineTec.myBindingSourceEx(Me.components)
        Me.MenaionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.MenaionTableAdapter()
        Me.DetailedMenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedMenaionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedMenaionTableAdapter()
        Me.MvReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MvReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.MvReadingsTableAdapter()
        Me.WorkMenaionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WorkMenaionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.WorkMenaionTableAdapter()
        Me.TriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TriodionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TriodionTableAdapter()
        Me.DetailedTriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedTriodionTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedTriodionTableAdapter()
        Me.TvReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TvReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TvReadingsTableAdapter()
        Me.SSnReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SSnReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SSnReadingsTableAdapter()
        Me.SpecialSunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecialSunTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SpecialSunTableAdapter()
        Me.DetailedSSunBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSunTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedSSunTableAdapter()
        Me.SpecialSaturdayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpecialSaturdayTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SpecialSaturdayTableAdapter()
        Me.DetailedSSatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedSSatTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedSSatTableAdapter()
        Me.SStReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SStReadingsTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SStReadingsTableAdapter()
        Me.EothenaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EothenaTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.EothenaTableAdapter()
        Me.DailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DailyTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DailyTableAdapter()
        Me.DetailedDailyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailedDailyTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.DetailedDailyTableAdapter()
        Me.OCTOECHOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OCTOECHOSTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.OCTOECHOSTableAdapter()
        Me.TableAdapterManager = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager()
        Me.SimilarCodeTankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimilarCodeTankTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter()
        Me.TRIODIONFeastComboBox = New System.Windows.Forms.ComboBox()
        Me.Menaion_BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.Triodion_BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker4 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker5 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker6 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker7 = New System.ComponentModel.BackgroundWorker()
        Me.SimilarCodeTank_BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker9 = New System.ComponentModel.BackgroundWorker()
        Me.CheckerBoard_BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MvIndexTextBox = New System.Windows.Forms.TextBox()
        Me.MvReading1TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading2TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading3TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading4TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading5TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading6TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading7TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading8TextBox = New System.Windows.Forms.TextBox()
        Me.MvReading9TextBox = New System.Windows.Forms.TextBox()
        Me.TvIndexTextBox = New System.Windows.Forms.TextBox()
        Me.TvReading1TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading2TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading3TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading4TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading5TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading6TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading7TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading8TextBox = New System.Windows.Forms.TextBox()
        Me.TvReading9TextBox = New System.Windows.Forms.TextBox()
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
        Me.SSnIndexTextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading1TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading2TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading3TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading4TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading5TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading6TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading7TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading8TextBox = New System.Windows.Forms.TextBox()
        Me.SSnReading9TextBox = New System.Windows.Forms.TextBox()
        Me.TvReadingsTableAdapter2 = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TvReadingsTableAdapter()
        Me.MvReadingsTableAdapter1 = New PrineTec.typiconc_QualeNorDataSetTableAdapters.MvReadingsTableAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TriodionFLabel = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Calculated_Tone = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SSAT_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.D_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.T_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.M_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.SynaxarionTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Special_BlessingsTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion1TextBox1 = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion1TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBoxCover = New System.Windows.Forms.TextBox()
        Me.D_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.FastAbstinenceTextBox = New System.Windows.Forms.TextBox()
        Me.BUILD_INDEX = New System.Windows.Forms.Button()
        Me.GOSpecial = New System.Windows.Forms.TextBox()
        Me.MenaionBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MenaionBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CalendarPanel = New System.Windows.Forms.Panel()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.MinusOneWeek = New System.Windows.Forms.Button()
        Me.PlusOneYear = New System.Windows.Forms.Button()
        Me.PlusOneWeek = New System.Windows.Forms.Button()
        Me.MinusOneDay = New System.Windows.Forms.Button()
        Me.PlusOneDay = New System.Windows.Forms.Button()
        Me.MinusOneYear = New System.Windows.Forms.Button()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.CalendarToneBox = New System.Windows.Forms.TextBox()
        Me.DayPanel = New System.Windows.Forms.Panel()
        Me.MakeXMLBtn = New System.Windows.Forms.Button()
        Me.FIND_OCCURENCES = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MakeExcelFile = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.NQ14TextBox = New System.Windows.Forms.TextBox()
        Me.NQ13TextBox = New System.Windows.Forms.TextBox()
        Me.NQ12TextBox = New System.Windows.Forms.TextBox()
        Me.NQ11TextBox = New System.Windows.Forms.TextBox()
        Me.NQ10TextBox = New System.Windows.Forms.TextBox()
        Me.NQ9TextBox = New System.Windows.Forms.TextBox()
        Me.NQ8TextBox = New System.Windows.Forms.TextBox()
        Me.NQ7TextBox = New System.Windows.Forms.TextBox()
        Me.NQ6TextBox = New System.Windows.Forms.TextBox()
        Me.NQ5TextBox = New System.Windows.Forms.TextBox()
        Me.NQ4TextBox = New System.Windows.Forms.TextBox()
        Me.SQ1TextBox = New System.Windows.Forms.TextBox()
        Me.SQ2TextBox = New System.Windows.Forms.TextBox()
        Me.SQ3TextBox = New System.Windows.Forms.TextBox()
        Me.SQ4TextBox = New System.Windows.Forms.TextBox()
        Me.SQ5TextBox = New System.Windows.Forms.TextBox()
        Me.SQ7TextBox = New System.Windows.Forms.TextBox()
        Me.SQ8TextBox = New System.Windows.Forms.TextBox()
        Me.SQ9TextBox = New System.Windows.Forms.TextBox()
        Me.SQ10TextBox = New System.Windows.Forms.TextBox()
        Me.SQ11TextBox = New System.Windows.Forms.TextBox()
        Me.SQ12TextBox = New System.Windows.Forms.TextBox()
        Me.SQ13TextBox = New System.Windows.Forms.TextBox()
        Me.CalendarGospelBox = New System.Windows.Forms.TextBox()
        Me.CalendarEpistleBox = New System.Windows.Forms.TextBox()
        Me.CalendarOrthrosBox = New System.Windows.Forms.TextBox()
        Me.CalendarBottomBox = New System.Windows.Forms.TextBox()
        Me.CalendarMiddleBox = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.EastrDte = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PRINTtypiconBTN = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Liturgy_Face = New PrineTec.myRichTextBoxEx()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.AfterCrossBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AfterCrossTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.AfterCrossTableAdapter()
        Me.BackgroundWorker11 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker12 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker13 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker14 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker15 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker16 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker17 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker18 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker19 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker20 = New System.ComponentModel.BackgroundWorker()
        Me.DialedCoordinator = New System.Windows.Forms.TextBox()
        Me.USERSLOG = New System.Windows.Forms.Button()
        Me.LOGUsersBindingSource = New PrineTec.myBindingSourceEx(Me.components)
        Me.LOGUsersTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.LOGUsersTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UPLOAD_TODAY_TYPICON = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.M_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.M_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.OctaveMarker = New System.Windows.Forms.TextBox()
        Me.T_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.TriodionCross = New System.Windows.Forms.TextBox()
        Me.T_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.AC_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.AC_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_FeastTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.SubTabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.M_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.ReadingViewer = New System.Windows.Forms.RichTextBox()
        Me.DD_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.EO_Orthros_Gospel_TextTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Gospel_TextTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.EO_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.D_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.D_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.AC_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.T_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.T_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.M_Orthros_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.M_Liturgy_EpistleTextBox = New System.Windows.Forms.TextBox()
        Me.M_Liturgy_GospelTextBox = New System.Windows.Forms.TextBox()
        Me.TropariaViewer = New System.Windows.Forms.RichTextBox()
        Me.DD_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DD_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TroparionTEXTTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.T_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_TroparionTextBox = New System.Windows.Forms.TextBox()
        Me.D_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.D_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.D_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.M_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.M_Troparion3TextBox = New System.Windows.Forms.TextBox()
        Me.M_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.M_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.TvReadingsTableAdapter1 = New PrineTec.typiconc_QualeNorDataSetTableAdapters.TvReadingsTableAdapter()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.M_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.M_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.Dt_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.DD_Antiphons_PrayerTextBox = New System.Windows.Forms.TextBox()
        Me.DD_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.T_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AntiphonsPRAYERTextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_AntiphonsTEXTTextBox = New System.Windows.Forms.TextBox()
        Me.AntiphonsViewer = New System.Windows.Forms.RichTextBox()
        Me.D_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.D_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.T_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DM_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.DD_HirmosTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DM_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.D_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.T_IsozikonTextBox = New System.Windows.Forms.TextBox()
        Me.Dt_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DM_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.DD_KinonikonTextBox = New System.Windows.Forms.TextBox()
        Me.D_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.T_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.DSS_Field2TextBox = New System.Windows.Forms.TextBox()
        Me.DSS_AntiphonsTextBox = New System.Windows.Forms.TextBox()
        Me.IsozikonViewer = New System.Windows.Forms.RichTextBox()
        Me.AntiphonDBtn = New System.Windows.Forms.Button()
        Me.AntiphonSSBtn = New System.Windows.Forms.Button()
        Me.AntiphonTBtn = New System.Windows.Forms.Button()
        Me.AntiphonMBtn = New System.Windows.Forms.Button()
        Me.IsozikonDBtn = New System.Windows.Forms.Button()
        Me.IsozikonTBtn = New System.Windows.Forms.Button()
        Me.IsozikonMBtn = New System.Windows.Forms.Button()
        Me.TropariaMBtn = New System.Windows.Forms.Button()
        Me.TropariaTBtn = New System.Windows.Forms.Button()
        Me.TropariaSSBtn = New System.Windows.Forms.Button()
        Me.TropariaDBtn = New System.Windows.Forms.Button()
        Me.TropariaOCTOBtn = New System.Windows.Forms.Button()
        Me.HirmosDBtn = New System.Windows.Forms.Button()
        Me.HirmosTBtn = New System.Windows.Forms.Button()
        Me.HirmosMBtn = New System.Windows.Forms.Button()
        Me.HirmoiViewer = New System.Windows.Forms.RichTextBox()
        Me.M_Post_CommunionTextBox = New System.Windows.Forms.TextBox()
        Me.CommunionDBtn = New System.Windows.Forms.Button()
        Me.CommunionTBtn = New System.Windows.Forms.Button()
        Me.CommunionMBtn = New System.Windows.Forms.Button()
        Me.CommunionViewer = New System.Windows.Forms.RichTextBox()
        Me.Dt_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DM_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DD_ApolysisTextBox = New System.Windows.Forms.TextBox()
        Me.DM_Field3TextBox = New System.Windows.Forms.RichTextBox()
        Me.M_Special_BlessingsTextBox = New System.Windows.Forms.RichTextBox()
        Me.DT_Field3TextBox = New System.Windows.Forms.RichTextBox()
        Me.T_Special_BlessingsTextBox = New System.Windows.Forms.RichTextBox()
        Me.NotesViewer = New System.Windows.Forms.RichTextBox()
        Me.NotesTBtn = New System.Windows.Forms.Button()
        Me.NotesMBtn = New System.Windows.Forms.Button()
        Me.ReadingSSBtn = New System.Windows.Forms.Button()
        Me.ReadingACBtn = New System.Windows.Forms.Button()
        Me.ReadingTBtn = New System.Windows.Forms.Button()
        Me.ReadingMBtn = New System.Windows.Forms.Button()
        Me.ReadingDBtn = New System.Windows.Forms.Button()
        Me.ReadingEOBtn = New System.Windows.Forms.Button()
        Me.ReadingSTBtn = New System.Windows.Forms.Button()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.ScriptureViewer = New System.Windows.Forms.RichTextBox()
        Me.ScriptureSTBtn = New System.Windows.Forms.Button()
        Me.ScriptureSSBtn = New System.Windows.Forms.Button()
        Me.ScriptureTBtn = New System.Windows.Forms.Button()
        Me.ScriptureMBtn = New System.Windows.Forms.Button()
        Me.GOApolysis = New System.Windows.Forms.TextBox()
        Me.GOPostCommunion = New System.Windows.Forms.TextBox()
        Me.GOKinonikon = New System.Windows.Forms.TextBox()
        Me.GOHirmos = New System.Windows.Forms.TextBox()
        Me.GOGospel = New System.Windows.Forms.TextBox()
        Me.GOEpistle = New System.Windows.Forms.TextBox()
        Me.GOTrisagion = New System.Windows.Forms.TextBox()
        Me.GOKondakion = New System.Windows.Forms.TextBox()
        Me.GOAntiphon = New System.Windows.Forms.TextBox()
        Me.GOLiturgy = New System.Windows.Forms.TextBox()
        Me.GOTitular = New System.Windows.Forms.TextBox()
        Me.GOTroparion3 = New System.Windows.Forms.TextBox()
        Me.GOTroparion2 = New System.Windows.Forms.TextBox()
        Me.GOTroparion1 = New System.Windows.Forms.TextBox()
        Me.GOIsozikon = New System.Windows.Forms.TextBox()
        Me.GOOrthros = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_MenaionIndex = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_TriodionIndex = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_AfterCrossIndex = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_DayIndex = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Id = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Liturgy_Type = New System.Windows.Forms.TextBox()
        Me.CBEmpty8TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty7TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty1TextBox = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_BOTTOM_BOX = New System.Windows.Forms.TextBox()
        Me.CBEmpty3TextBox = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_UPPER_BOX = New System.Windows.Forms.TextBox()
        Me.CBEmpty2TextBox = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Liturgy = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Menaion_Class = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Triodion_Class = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Orthros = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Gospel = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Epistle = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Special = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Apolysis = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_PostCommunion = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Kinonikon = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Hirmos = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Trisagion = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Isodhikon = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Antiphons = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Kondakion = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Trop1 = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Titular = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Trop3 = New System.Windows.Forms.TextBox()
        Me.CheckerBoard_Trop2 = New System.Windows.Forms.TextBox()
        Me.AC_Short_NameTextBox = New System.Windows.Forms.TextBox()
        Me.MenaionMiddleTextBox = New System.Windows.Forms.TextBox()
        Me.MenaionBottomTextBox = New System.Windows.Forms.TextBox()
        Me.MyTOPFeastTextbox = New System.Windows.Forms.TextBox()
        Me.MyBOTTOMFeastTextbox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion1TextBox = New System.Windows.Forms.TextBox()
        Me.M_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.T_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Kondakion1TextBox = New System.Windows.Forms.TextBox()
        Me.SSAT_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.SSUN_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.OCTO_KondakionTextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Troparion2TextBox = New System.Windows.Forms.TextBox()
        Me.DM_Kondakion2TextBox = New System.Windows.Forms.TextBox()
        Me.DSt_Field1TextBox = New System.Windows.Forms.TextBox()
        Me.LOGIndexTextBox = New System.Windows.Forms.TextBox()
        Me.LOGDateTextBox = New System.Windows.Forms.TextBox()
        Me.LOGTimeTextBox = New System.Windows.Forms.TextBox()
        Me.LOGUserNameTextBox = New System.Windows.Forms.TextBox()
        Me.LOGPCNameTextBox = New System.Windows.Forms.TextBox()
        Me.LOGOSTextBox = New System.Windows.Forms.TextBox()
        Me.LOGVersionTextBox = New System.Windows.Forms.TextBox()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.CalendarPanel.SuspendLayout()
        Me.DayPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.SubTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.MenaionBindingNavigator.SuspendLayout()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalculatedTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRISAGIONtextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckerBoardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedMenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MvReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkMenaionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedTriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSnReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialSunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSunBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialSaturdayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SStReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EothenaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailedDailyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OCTOECHOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfterCrossBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CalculatedTableBindingSource
        '
        Me.CalculatedTableBindingSource.DataMember = "CalculatedTable"
        Me.CalculatedTableBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'TRISAGIONtextBindingSource
        '
        Me.TRISAGIONtextBindingSource.DataMember = "TRISAGIONtext"
        Me.TRISAGIONtextBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'CheckerBoardBindingSource
        '
        Me.CheckerBoardBindingSource.DataMember = "CheckerBoard"
        Me.CheckerBoardBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'MenaionBindingSource
        '
        Me.MenaionBindingSource.DataMember = "Menaion"
        Me.MenaionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedMenaionBindingSource
        '
        Me.DetailedMenaionBindingSource.DataMember = "DetailedMenaion"
        Me.DetailedMenaionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'MvReadingsBindingSource
        '
        Me.MvReadingsBindingSource.DataMember = "mvReadings"
        Me.MvReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'WorkMenaionBindingSource
        '
        Me.WorkMenaionBindingSource.DataMember = "WorkMenaion"
        Me.WorkMenaionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'TriodionBindingSource
        '
        Me.TriodionBindingSource.DataMember = "Triodion"
        Me.TriodionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedTriodionBindingSource
        '
        Me.DetailedTriodionBindingSource.DataMember = "DetailedTriodion"
        Me.DetailedTriodionBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'TvReadingsBindingSource
        '
        Me.TvReadingsBindingSource.DataMember = "tvReadings"
        Me.TvReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SSnReadingsBindingSource
        '
        Me.SSnReadingsBindingSource.DataMember = "SSnReadings"
        Me.SSnReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SpecialSunBindingSource
        '
        Me.SpecialSunBindingSource.DataMember = "SpecialSun"
        Me.SpecialSunBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedSSunBindingSource
        '
        Me.DetailedSSunBindingSource.DataMember = "DetailedSSun"
        Me.DetailedSSunBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SpecialSaturdayBindingSource
        '
        Me.SpecialSaturdayBindingSource.DataMember = "SpecialSaturday"
        Me.SpecialSaturdayBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedSSatBindingSource
        '
        Me.DetailedSSatBindingSource.DataMember = "DetailedSSat"
        Me.DetailedSSatBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SStReadingsBindingSource
        '
        Me.SStReadingsBindingSource.DataMember = "SStReadings"
        Me.SStReadingsBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'EothenaBindingSource
        '
        Me.EothenaBindingSource.DataMember = "Eothena"
        Me.EothenaBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DailyBindingSource
        '
        Me.DailyBindingSource.DataMember = "Daily"
        Me.DailyBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'DetailedDailyBindingSource
        '
        Me.DetailedDailyBindingSource.DataMember = "DetailedDaily"
        Me.DetailedDailyBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'OCTOECHOSBindingSource
        '
        Me.OCTOECHOSBindingSource.DataMember = "OCTOECHOS"
        Me.OCTOECHOSBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'SimilarCodeTankBindingSource
        '
        Me.SimilarCodeTankBindingSource.DataMember = "SimilarCodeTank"
        Me.SimilarCodeTankBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'AfterCrossBindingSource
        '
        Me.AfterCrossBindingSource.DataMember = "AfterCross"
        Me.AfterCrossBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'LOGUsersBindingSource
        '
        Me.LOGUsersBindingSource.DataMember = "LOGUsers"
        Me.LOGUsersBindingSource.DataSource = Me.Typiconc_QualeNorDataSet
        Me.CalculatedTableTableAdapter.ClearBeforeFill = True
        Me.TRISAGIONtextTableAdapter.ClearBeforeFill = True
        Me.CheckerBoardTableAdapter.ClearBeforeFill = True
        Me.MenaionTableAdapter.ClearBeforeFill = True
        Me.DetailedMenaionTableAdapter.ClearBeforeFill = True
        Me.MvReadingsTableAdapter.ClearBeforeFill = True
        Me.WorkMenaionTableAdapter.ClearBeforeFill = True
        Me.TriodionTableAdapter.ClearBeforeFill = True
        Me.DetailedTriodionTableAdapter.ClearBeforeFill = True
        Me.TvReadingsTableAdapter.ClearBeforeFill = True
        Me.SSnReadingsTableAdapter.ClearBeforeFill = True
        Me.SpecialSunTableAdapter.ClearBeforeFill = True
        Me.DetailedSSunTableAdapter.ClearBeforeFill = True
        Me.SpecialSaturdayTableAdapter.ClearBeforeFill = True
        Me.DetailedSSatTableAdapter.ClearBeforeFill = True
        Me.SStReadingsTableAdapter.ClearBeforeFill = True
        Me.EothenaTableAdapter.ClearBeforeFill = True
        Me.DailyTableAdapter.ClearBeforeFill = True
        Me.DetailedDailyTableAdapter.ClearBeforeFill = True
        Me.OCTOECHOSTableAdapter.ClearBeforeFill = True
        Me.SimilarCodeTankTableAdapter.ClearBeforeFill = True
        Me.TvReadingsTableAdapter2.ClearBeforeFill = True
        Me.MvReadingsTableAdapter1.ClearBeforeFill = True
        Me.AfterCrossTableAdapter.ClearBeforeFill = True
        Me.LOGUsersTableAdapter.ClearBeforeFill = True
        Me.TvReadingsTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AfterCrossTableAdapter = Me.AfterCrossTableAdapter
        Me.TableAdapterManager.CalculatedTableTableAdapter = Me.CalculatedTableTableAdapter
        Me.TableAdapterManager.CheckerBoardTableAdapter = Me.CheckerBoardTableAdapter
        Me.TableAdapterManager.DailyTableAdapter = Me.DailyTableAdapter
        Me.TableAdapterManager.DetailedDailyTableAdapter = Me.DetailedDailyTableAdapter
        Me.TableAdapterManager.DetailedMenaionTableAdapter = Me.DetailedMenaionTableAdapter
        Me.TableAdapterManager.DetailedSSatTableAdapter = Me.DetailedSSatTableAdapter
        Me.TableAdapterManager.DetailedSSunTableAdapter = Me.DetailedSSunTableAdapter
        Me.TableAdapterManager.DetailedTriodionTableAdapter = Me.DetailedTriodionTableAdapter
        Me.TableAdapterManager.EothenaTableAdapter = Me.EothenaTableAdapter
        Me.TableAdapterManager.LOGUsersTableAdapter = Me.LOGUsersTableAdapter
        Me.TableAdapterManager.MenaionTableAdapter = Me.MenaionTableAdapter
        Me.TableAdapterManager.mvReadingsTableAdapter = Me.MvReadingsTableAdapter
        Me.TableAdapterManager.OCTOECHOSTableAdapter = Me.OCTOECHOSTableAdapter
        Me.TableAdapterManager.SimilarCodeTankTableAdapter = Me.SimilarCodeTankTableAdapter
        Me.TableAdapterManager.SpecialSaturdayTableAdapter = Me.SpecialSaturdayTableAdapter
        Me.TableAdapterManager.SpecialSunTableAdapter = Me.SpecialSunTableAdapter
        Me.TableAdapterManager.SSnReadingsTableAdapter = Me.SSnReadingsTableAdapter
        Me.TableAdapterManager.SStReadingsTableAdapter = Me.SStReadingsTableAdapter
        Me.TableAdapterManager.TRISAGIONtextTableAdapter = Me.TRISAGIONtextTableAdapter
        Me.TableAdapterManager.TriodionTableAdapter = Me.TriodionTableAdapter
        Me.TableAdapterManager.tvReadingsTableAdapter = Me.TvReadingsTableAdapter
        Me.TableAdapterManager.WorkMenaionTableAdapter = Me.WorkMenaionTableAdapter
        Me.TableAdapterManager.UpdateOrder = PrineTec.typiconc_QualeNorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'LOGPlatformTextBox
        '
        Me.LOGPlatformTextBox.Location = New System.Drawing.Point(5, 5)
        Me.LOGPlatformTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGPlatformTextBox.Name = "LOGPlatformTextBox"
        Me.LOGPlatformTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGPlatform", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGPlatformTextBox.TabIndex = 0
        '
        'GoFast_Abstinence
        '
        Me.GoFast_Abstinence.Location = New System.Drawing.Point(119, 5)
        Me.GoFast_Abstinence.Size = New System.Drawing.Size(110, 22)
        Me.GoFast_Abstinence.Name = "GoFast_Abstinence"
        Me.GoFast_Abstinence.TabIndex = 1
        '
        'GoPetitions
        '
        Me.GoPetitions.Location = New System.Drawing.Point(233, 5)
        Me.GoPetitions.Size = New System.Drawing.Size(110, 22)
        Me.GoPetitions.Name = "GoPetitions"
        Me.GoPetitions.TabIndex = 2
        '
        'CALidTextBox
        '
        Me.CALidTextBox.Location = New System.Drawing.Point(347, 5)
        Me.CALidTextBox.Size = New System.Drawing.Size(110, 22)
        Me.CALidTextBox.Name = "CALidTextBox"
        Me.CALidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "CALid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CALidTextBox.TabIndex = 3
        '
        'MenaionQTextBox
        '
        Me.MenaionQTextBox.Location = New System.Drawing.Point(461, 5)
        Me.MenaionQTextBox.Size = New System.Drawing.Size(110, 22)
        Me.MenaionQTextBox.Name = "MenaionQTextBox"
        Me.MenaionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "MenaionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenaionQTextBox.TabIndex = 4
        '
        'TriodionQTextBox
        '
        Me.TriodionQTextBox.Location = New System.Drawing.Point(575, 5)
        Me.TriodionQTextBox.Size = New System.Drawing.Size(110, 22)
        Me.TriodionQTextBox.Name = "TriodionQTextBox"
        Me.TriodionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "TriodionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TriodionQTextBox.TabIndex = 5
        '
        'AfterCrossQTextBox
        '
        Me.AfterCrossQTextBox.Location = New System.Drawing.Point(689, 5)
        Me.AfterCrossQTextBox.Size = New System.Drawing.Size(110, 22)
        Me.AfterCrossQTextBox.Name = "AfterCrossQTextBox"
        Me.AfterCrossQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "AfterCrossQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AfterCrossQTextBox.TabIndex = 6
        '
        'DayQTextBox
        '
        Me.DayQTextBox.Location = New System.Drawing.Point(803, 5)
        Me.DayQTextBox.Size = New System.Drawing.Size(110, 22)
        Me.DayQTextBox.Name = "DayQTextBox"
        Me.DayQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "DayQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DayQTextBox.TabIndex = 7
        '
        'LiturgyCALTextBox
        '
        Me.LiturgyCALTextBox.Location = New System.Drawing.Point(917, 5)
        Me.LiturgyCALTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LiturgyCALTextBox.Name = "LiturgyCALTextBox"
        Me.LiturgyCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "LiturgyCAL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LiturgyCALTextBox.TabIndex = 8
        '
        'IsozikonCALTextBox
        '
        Me.IsozikonCALTextBox.Location = New System.Drawing.Point(1031, 5)
        Me.IsozikonCALTextBox.Size = New System.Drawing.Size(110, 22)
        Me.IsozikonCALTextBox.Name = "IsozikonCALTextBox"
        Me.IsozikonCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "IsozikonCAL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IsozikonCALTextBox.TabIndex = 9
        '
        'KondakionCALTextBox
        '
        Me.KondakionCALTextBox.Location = New System.Drawing.Point(5, 31)
        Me.KondakionCALTextBox.Size = New System.Drawing.Size(110, 22)
        Me.KondakionCALTextBox.Name = "KondakionCALTextBox"
        Me.KondakionCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "KondakionCAL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.KondakionCALTextBox.TabIndex = 10
        '
        'TrisagionQTextBox
        '
        Me.TrisagionQTextBox.Location = New System.Drawing.Point(119, 31)
        Me.TrisagionQTextBox.Size = New System.Drawing.Size(110, 22)
        Me.TrisagionQTextBox.Name = "TrisagionQTextBox"
        Me.TrisagionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "TrisagionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrisagionQTextBox.TabIndex = 11
        '
        'HirmosCalTextBox
        '
        Me.HirmosCalTextBox.Location = New System.Drawing.Point(233, 31)
        Me.HirmosCalTextBox.Size = New System.Drawing.Size(110, 22)
        Me.HirmosCalTextBox.Name = "HirmosCalTextBox"
        Me.HirmosCalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "HirmosCal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HirmosCalTextBox.TabIndex = 12
        '
        'ApolysisCALTextBox
        '
        Me.ApolysisCALTextBox.Location = New System.Drawing.Point(347, 31)
        Me.ApolysisCALTextBox.Size = New System.Drawing.Size(110, 22)
        Me.ApolysisCALTextBox.Name = "ApolysisCALTextBox"
        Me.ApolysisCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "ApolysisCAL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ApolysisCALTextBox.TabIndex = 13
        '
        'AscetismCALTextBox
        '
        Me.AscetismCALTextBox.Location = New System.Drawing.Point(461, 31)
        Me.AscetismCALTextBox.Size = New System.Drawing.Size(110, 22)
        Me.AscetismCALTextBox.Name = "AscetismCALTextBox"
        Me.AscetismCALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalculatedTableBindingSource, "AscetismCAL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AscetismCALTextBox.TabIndex = 14
        '
        'FastIndex
        '
        Me.FastIndex.Location = New System.Drawing.Point(575, 31)
        Me.FastIndex.Size = New System.Drawing.Size(110, 22)
        Me.FastIndex.Name = "FastIndex"
        Me.FastIndex.TabIndex = 15
        '
        'PetitionsIndex
        '
        Me.PetitionsIndex.Location = New System.Drawing.Point(689, 31)
        Me.PetitionsIndex.Size = New System.Drawing.Size(110, 22)
        Me.PetitionsIndex.Name = "PetitionsIndex"
        Me.PetitionsIndex.TabIndex = 16
        '
        'OrthrosIndex
        '
        Me.OrthrosIndex.Location = New System.Drawing.Point(803, 31)
        Me.OrthrosIndex.Size = New System.Drawing.Size(110, 22)
        Me.OrthrosIndex.Name = "OrthrosIndex"
        Me.OrthrosIndex.TabIndex = 17
        '
        'SpecialIndex
        '
        Me.SpecialIndex.Location = New System.Drawing.Point(917, 31)
        Me.SpecialIndex.Size = New System.Drawing.Size(110, 22)
        Me.SpecialIndex.Name = "SpecialIndex"
        Me.SpecialIndex.TabIndex = 18
        '
        'ApolysisIndex
        '
        Me.ApolysisIndex.Location = New System.Drawing.Point(1031, 31)
        Me.ApolysisIndex.Size = New System.Drawing.Size(110, 22)
        Me.ApolysisIndex.Name = "ApolysisIndex"
        Me.ApolysisIndex.TabIndex = 19
        '
        'PostCIndex
        '
        Me.PostCIndex.Location = New System.Drawing.Point(5, 57)
        Me.PostCIndex.Size = New System.Drawing.Size(110, 22)
        Me.PostCIndex.Name = "PostCIndex"
        Me.PostCIndex.TabIndex = 20
        '
        'KinonikonIndex
        '
        Me.KinonikonIndex.Location = New System.Drawing.Point(119, 57)
        Me.KinonikonIndex.Size = New System.Drawing.Size(110, 22)
        Me.KinonikonIndex.Name = "KinonikonIndex"
        Me.KinonikonIndex.TabIndex = 21
        '
        'HirmosIndex
        '
        Me.HirmosIndex.Location = New System.Drawing.Point(233, 57)
        Me.HirmosIndex.Size = New System.Drawing.Size(110, 22)
        Me.HirmosIndex.Name = "HirmosIndex"
        Me.HirmosIndex.TabIndex = 22
        '
        'GospelIndex
        '
        Me.GospelIndex.Location = New System.Drawing.Point(347, 57)
        Me.GospelIndex.Size = New System.Drawing.Size(110, 22)
        Me.GospelIndex.Name = "GospelIndex"
        Me.GospelIndex.TabIndex = 23
        '
        'EpistleIndex
        '
        Me.EpistleIndex.Location = New System.Drawing.Point(461, 57)
        Me.EpistleIndex.Size = New System.Drawing.Size(110, 22)
        Me.EpistleIndex.Name = "EpistleIndex"
        Me.EpistleIndex.TabIndex = 24
        '
        'TrisagionIndex
        '
        Me.TrisagionIndex.Location = New System.Drawing.Point(575, 57)
        Me.TrisagionIndex.Size = New System.Drawing.Size(110, 22)
        Me.TrisagionIndex.Name = "TrisagionIndex"
        Me.TrisagionIndex.TabIndex = 25
        '
        'KondakionIndex
        '
        Me.KondakionIndex.Location = New System.Drawing.Point(689, 57)
        Me.KondakionIndex.Size = New System.Drawing.Size(110, 22)
        Me.KondakionIndex.Name = "KondakionIndex"
        Me.KondakionIndex.TabIndex = 26
        '
        'AntiphonIndex
        '
        Me.AntiphonIndex.Location = New System.Drawing.Point(803, 57)
        Me.AntiphonIndex.Size = New System.Drawing.Size(110, 22)
        Me.AntiphonIndex.Name = "AntiphonIndex"
        Me.AntiphonIndex.TabIndex = 27
        '
        'LiturgyIndex
        '
        Me.LiturgyIndex.Location = New System.Drawing.Point(917, 57)
        Me.LiturgyIndex.Size = New System.Drawing.Size(110, 22)
        Me.LiturgyIndex.Name = "LiturgyIndex"
        Me.LiturgyIndex.TabIndex = 28
        '
        'TitularIndex
        '
        Me.TitularIndex.Location = New System.Drawing.Point(1031, 57)
        Me.TitularIndex.Size = New System.Drawing.Size(110, 22)
        Me.TitularIndex.Name = "TitularIndex"
        Me.TitularIndex.TabIndex = 29
        '
        'Trop3Index
        '
        Me.Trop3Index.Location = New System.Drawing.Point(5, 83)
        Me.Trop3Index.Size = New System.Drawing.Size(110, 22)
        Me.Trop3Index.Name = "Trop3Index"
        Me.Trop3Index.TabIndex = 30
        '
        'Trop2Index
        '
        Me.Trop2Index.Location = New System.Drawing.Point(119, 83)
        Me.Trop2Index.Size = New System.Drawing.Size(110, 22)
        Me.Trop2Index.Name = "Trop2Index"
        Me.Trop2Index.TabIndex = 31
        '
        'Trop1Index
        '
        Me.Trop1Index.Location = New System.Drawing.Point(233, 83)
        Me.Trop1Index.Size = New System.Drawing.Size(110, 22)
        Me.Trop1Index.Name = "Trop1Index"
        Me.Trop1Index.TabIndex = 32
        '
        'IsozikonIndex
        '
        Me.IsozikonIndex.Location = New System.Drawing.Point(347, 83)
        Me.IsozikonIndex.Size = New System.Drawing.Size(110, 22)
        Me.IsozikonIndex.Name = "IsozikonIndex"
        Me.IsozikonIndex.TabIndex = 33
        '
        'SaveCHECKERBOARD
        '
        Me.SaveCHECKERBOARD.Location = New System.Drawing.Point(461, 83)
        Me.SaveCHECKERBOARD.Size = New System.Drawing.Size(110, 26)
        Me.SaveCHECKERBOARD.Name = "SaveCHECKERBOARD"
        Me.SaveCHECKERBOARD.Text = "SAVE CHECKERBOARD"
        Me.SaveCHECKERBOARD.UseVisualStyleBackColor = True
        Me.SaveCHECKERBOARD.TabIndex = 34
        '
        'IndexTextBox
        '
        Me.IndexTextBox.Location = New System.Drawing.Point(575, 83)
        Me.IndexTextBox.Size = New System.Drawing.Size(110, 22)
        Me.IndexTextBox.Name = "IndexTextBox"
        Me.IndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRISAGIONtextBindingSource, "Index", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IndexTextBox.TabIndex = 35
        '
        'TrisagionINDEXTextBox
        '
        Me.TrisagionINDEXTextBox.Location = New System.Drawing.Point(689, 83)
        Me.TrisagionINDEXTextBox.Size = New System.Drawing.Size(110, 22)
        Me.TrisagionINDEXTextBox.Name = "TrisagionINDEXTextBox"
        Me.TrisagionINDEXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRISAGIONtextBindingSource, "TrisagionINDEX", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrisagionINDEXTextBox.TabIndex = 36
        '
        'TrisagionTXTTextBox
        '
        Me.TrisagionTXTTextBox.Location = New System.Drawing.Point(803, 83)
        Me.TrisagionTXTTextBox.Size = New System.Drawing.Size(110, 22)
        Me.TrisagionTXTTextBox.Name = "TrisagionTXTTextBox"
        Me.TrisagionTXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TRISAGIONtextBindingSource, "TrisagionTXT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrisagionTXTTextBox.TabIndex = 37
        '
        'TRIODIONFeastComboBox
        '
        Me.TRIODIONFeastComboBox.Location = New System.Drawing.Point(683, 35)
        Me.TRIODIONFeastComboBox.Size = New System.Drawing.Size(260, 26)
        Me.TRIODIONFeastComboBox.Name = "TRIODIONFeastComboBox"
        ' The feast list has a binding source of its own, so filtering the day's Triodion row leaves it whole.
        Me.TRIODIONFeastComboBox.DataSource = New System.Windows.Forms.BindingSource(Me.components) With {.DataSource = Me.Typiconc_QualeNorDataSet, .DataMember = "Triodion"}
        Me.TRIODIONFeastComboBox.DisplayMember = "T-Feast"
        Me.TRIODIONFeastComboBox.ValueMember = "T-Index"
        Me.TRIODIONFeastComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TRIODIONFeastComboBox.TabIndex = 38
        '
        'MvIndexTextBox
        '
        Me.MvIndexTextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvIndexTextBox.Name = "MvIndexTextBox"
        Me.MvIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvIndexTextBox.TabIndex = 39
        '
        'MvReading1TextBox
        '
        Me.MvReading1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading1TextBox.Name = "MvReading1TextBox"
        Me.MvReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading1TextBox.TabIndex = 40
        '
        'MvReading2TextBox
        '
        Me.MvReading2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading2TextBox.Name = "MvReading2TextBox"
        Me.MvReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading2TextBox.TabIndex = 41
        '
        'MvReading3TextBox
        '
        Me.MvReading3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading3TextBox.Name = "MvReading3TextBox"
        Me.MvReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading3TextBox.TabIndex = 42
        '
        'MvReading4TextBox
        '
        Me.MvReading4TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading4TextBox.Name = "MvReading4TextBox"
        Me.MvReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading4TextBox.TabIndex = 43
        '
        'MvReading5TextBox
        '
        Me.MvReading5TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading5TextBox.Name = "MvReading5TextBox"
        Me.MvReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading5TextBox.TabIndex = 44
        '
        'MvReading6TextBox
        '
        Me.MvReading6TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading6TextBox.Name = "MvReading6TextBox"
        Me.MvReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading6TextBox.TabIndex = 45
        '
        'MvReading7TextBox
        '
        Me.MvReading7TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading7TextBox.Name = "MvReading7TextBox"
        Me.MvReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading7TextBox.TabIndex = 46
        '
        'MvReading8TextBox
        '
        Me.MvReading8TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading8TextBox.Name = "MvReading8TextBox"
        Me.MvReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading8TextBox.TabIndex = 47
        '
        'MvReading9TextBox
        '
        Me.MvReading9TextBox.Size = New System.Drawing.Size(180, 22)
        Me.MvReading9TextBox.Name = "MvReading9TextBox"
        Me.MvReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MvReadingsBindingSource, "mvReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MvReading9TextBox.TabIndex = 48
        '
        'TvIndexTextBox
        '
        Me.TvIndexTextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvIndexTextBox.Name = "TvIndexTextBox"
        Me.TvIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvIndexTextBox.TabIndex = 49
        '
        'TvReading1TextBox
        '
        Me.TvReading1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading1TextBox.Name = "TvReading1TextBox"
        Me.TvReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading1TextBox.TabIndex = 50
        '
        'TvReading2TextBox
        '
        Me.TvReading2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading2TextBox.Name = "TvReading2TextBox"
        Me.TvReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading2TextBox.TabIndex = 51
        '
        'TvReading3TextBox
        '
        Me.TvReading3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading3TextBox.Name = "TvReading3TextBox"
        Me.TvReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading3TextBox.TabIndex = 52
        '
        'TvReading4TextBox
        '
        Me.TvReading4TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading4TextBox.Name = "TvReading4TextBox"
        Me.TvReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading4TextBox.TabIndex = 53
        '
        'TvReading5TextBox
        '
        Me.TvReading5TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading5TextBox.Name = "TvReading5TextBox"
        Me.TvReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading5TextBox.TabIndex = 54
        '
        'TvReading6TextBox
        '
        Me.TvReading6TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading6TextBox.Name = "TvReading6TextBox"
        Me.TvReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading6TextBox.TabIndex = 55
        '
        'TvReading7TextBox
        '
        Me.TvReading7TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading7TextBox.Name = "TvReading7TextBox"
        Me.TvReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading7TextBox.TabIndex = 56
        '
        'TvReading8TextBox
        '
        Me.TvReading8TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading8TextBox.Name = "TvReading8TextBox"
        Me.TvReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading8TextBox.TabIndex = 57
        '
        'TvReading9TextBox
        '
        Me.TvReading9TextBox.Size = New System.Drawing.Size(180, 22)
        Me.TvReading9TextBox.Name = "TvReading9TextBox"
        Me.TvReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvReadingsBindingSource, "tvReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TvReading9TextBox.TabIndex = 58
        '
        'SStIndexTextBox
        '
        Me.SStIndexTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStIndexTextBox.Name = "SStIndexTextBox"
        Me.SStIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStIndexTextBox.TabIndex = 59
        '
        'SStReading1TextBox
        '
        Me.SStReading1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading1TextBox.Name = "SStReading1TextBox"
        Me.SStReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading1TextBox.TabIndex = 60
        '
        'SStReading2TextBox
        '
        Me.SStReading2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading2TextBox.Name = "SStReading2TextBox"
        Me.SStReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading2TextBox.TabIndex = 61
        '
        'SStReading3TextBox
        '
        Me.SStReading3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading3TextBox.Name = "SStReading3TextBox"
        Me.SStReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading3TextBox.TabIndex = 62
        '
        'SStReading4TextBox
        '
        Me.SStReading4TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading4TextBox.Name = "SStReading4TextBox"
        Me.SStReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading4TextBox.TabIndex = 63
        '
        'SStReading5TextBox
        '
        Me.SStReading5TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading5TextBox.Name = "SStReading5TextBox"
        Me.SStReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading5TextBox.TabIndex = 64
        '
        'SStReading6TextBox
        '
        Me.SStReading6TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading6TextBox.Name = "SStReading6TextBox"
        Me.SStReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading6TextBox.TabIndex = 65
        '
        'SStReading7TextBox
        '
        Me.SStReading7TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading7TextBox.Name = "SStReading7TextBox"
        Me.SStReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading7TextBox.TabIndex = 66
        '
        'SStReading8TextBox
        '
        Me.SStReading8TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading8TextBox.Name = "SStReading8TextBox"
        Me.SStReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading8TextBox.TabIndex = 67
        '
        'SStReading9TextBox
        '
        Me.SStReading9TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SStReading9TextBox.Name = "SStReading9TextBox"
        Me.SStReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SStReadingsBindingSource, "SStReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SStReading9TextBox.TabIndex = 68
        '
        'SSnIndexTextBox
        '
        Me.SSnIndexTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnIndexTextBox.Name = "SSnIndexTextBox"
        Me.SSnIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnIndexTextBox.TabIndex = 69
        '
        'SSnReading1TextBox
        '
        Me.SSnReading1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading1TextBox.Name = "SSnReading1TextBox"
        Me.SSnReading1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading1TextBox.TabIndex = 70
        '
        'SSnReading2TextBox
        '
        Me.SSnReading2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading2TextBox.Name = "SSnReading2TextBox"
        Me.SSnReading2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading2TextBox.TabIndex = 71
        '
        'SSnReading3TextBox
        '
        Me.SSnReading3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading3TextBox.Name = "SSnReading3TextBox"
        Me.SSnReading3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading3TextBox.TabIndex = 72
        '
        'SSnReading4TextBox
        '
        Me.SSnReading4TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading4TextBox.Name = "SSnReading4TextBox"
        Me.SSnReading4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading4TextBox.TabIndex = 73
        '
        'SSnReading5TextBox
        '
        Me.SSnReading5TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading5TextBox.Name = "SSnReading5TextBox"
        Me.SSnReading5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading5TextBox.TabIndex = 74
        '
        'SSnReading6TextBox
        '
        Me.SSnReading6TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading6TextBox.Name = "SSnReading6TextBox"
        Me.SSnReading6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading6TextBox.TabIndex = 75
        '
        'SSnReading7TextBox
        '
        Me.SSnReading7TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading7TextBox.Name = "SSnReading7TextBox"
        Me.SSnReading7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading7TextBox.TabIndex = 76
        '
        'SSnReading8TextBox
        '
        Me.SSnReading8TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading8TextBox.Name = "SSnReading8TextBox"
        Me.SSnReading8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading8TextBox.TabIndex = 77
        '
        'SSnReading9TextBox
        '
        Me.SSnReading9TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSnReading9TextBox.Name = "SSnReading9TextBox"
        Me.SSnReading9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SSnReadingsBindingSource, "SSnReading9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSnReading9TextBox.TabIndex = 78
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ScriptureSTBtn)
        Me.Panel4.Controls.Add(Me.ScriptureSSBtn)
        Me.Panel4.Controls.Add(Me.ScriptureTBtn)
        Me.Panel4.Controls.Add(Me.ScriptureMBtn)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Size = New System.Drawing.Size(1168, 34)
        Me.Panel4.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.TabIndex = 79
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ReadingSSBtn)
        Me.Panel3.Controls.Add(Me.ReadingACBtn)
        Me.Panel3.Controls.Add(Me.ReadingTBtn)
        Me.Panel3.Controls.Add(Me.ReadingMBtn)
        Me.Panel3.Controls.Add(Me.ReadingDBtn)
        Me.Panel3.Controls.Add(Me.ReadingEOBtn)
        Me.Panel3.Controls.Add(Me.ReadingSTBtn)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Size = New System.Drawing.Size(1168, 34)
        Me.Panel3.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 80
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.HirmosDBtn)
        Me.Panel7.Controls.Add(Me.HirmosTBtn)
        Me.Panel7.Controls.Add(Me.HirmosMBtn)
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Size = New System.Drawing.Size(1168, 34)
        Me.Panel7.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.TabIndex = 81
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.IsozikonDBtn)
        Me.Panel6.Controls.Add(Me.IsozikonTBtn)
        Me.Panel6.Controls.Add(Me.IsozikonMBtn)
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Size = New System.Drawing.Size(1168, 34)
        Me.Panel6.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.TabIndex = 82
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TropariaMBtn)
        Me.Panel5.Controls.Add(Me.TropariaTBtn)
        Me.Panel5.Controls.Add(Me.TropariaSSBtn)
        Me.Panel5.Controls.Add(Me.TropariaDBtn)
        Me.Panel5.Controls.Add(Me.TropariaOCTOBtn)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Size = New System.Drawing.Size(1168, 34)
        Me.Panel5.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.TabIndex = 83
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(391, 35)
        Me.Label20.Size = New System.Drawing.Size(95, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "OCTAVE"
        Me.Label20.TabIndex = 84
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(198, 35)
        Me.Label19.Size = New System.Drawing.Size(95, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "CROSS"
        Me.Label19.TabIndex = 85
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(836, 5)
        Me.Label16.Size = New System.Drawing.Size(95, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "TONE"
        Me.Label16.TabIndex = 86
        '
        'TriodionFLabel
        '
        Me.TriodionFLabel.Location = New System.Drawing.Point(1011, 35)
        Me.TriodionFLabel.Size = New System.Drawing.Size(95, 20)
        Me.TriodionFLabel.Name = "TriodionFLabel"
        Me.TriodionFLabel.Text = "FEAST"
        Me.TriodionFLabel.TabIndex = 87
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(643, 5)
        Me.Label14.Size = New System.Drawing.Size(95, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "EASTER"
        Me.Label14.TabIndex = 88
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(5, 35)
        Me.Label17.Size = New System.Drawing.Size(95, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "TRIODION INDEX"
        Me.Label17.TabIndex = 89
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(584, 35)
        Me.Label18.Size = New System.Drawing.Size(95, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "TRIODION FEAST"
        Me.Label18.TabIndex = 90
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.CommunionDBtn)
        Me.Panel8.Controls.Add(Me.CommunionTBtn)
        Me.Panel8.Controls.Add(Me.CommunionMBtn)
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Size = New System.Drawing.Size(1168, 34)
        Me.Panel8.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.TabIndex = 91
        '
        'Calculated_Tone
        '
        Me.Calculated_Tone.Location = New System.Drawing.Point(1029, 5)
        Me.Calculated_Tone.Size = New System.Drawing.Size(90, 22)
        Me.Calculated_Tone.Name = "Calculated_Tone"
        Me.Calculated_Tone.TabIndex = 92
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.AntiphonDBtn)
        Me.Panel9.Controls.Add(Me.AntiphonSSBtn)
        Me.Panel9.Controls.Add(Me.AntiphonTBtn)
        Me.Panel9.Controls.Add(Me.AntiphonMBtn)
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Size = New System.Drawing.Size(1168, 34)
        Me.Panel9.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.TabIndex = 93
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.MvIndexTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading4TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading5TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading6TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading7TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading8TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MvReading9TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvIndexTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading4TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading5TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading6TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading7TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading8TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.TvReading9TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStIndexTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading4TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading5TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading6TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading7TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading8TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SStReading9TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnIndexTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading4TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading5TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading6TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading7TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading8TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSnReading9TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Post_CommunionTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Special_BlessingsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSt_Troparion1TextBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Troparion1TextBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Kondakion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Kondakion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_FeastTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_ClassTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_FeastTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_ClassTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_FeastTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_ClassTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.AC_FeastTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.AC_ClassTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_FeastTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_ClassTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_HirmosTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.EO_Orthros_Gospel_TextTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSt_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSt_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSS_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSS_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.AC_Gospel_TextTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Field1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Field1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.EO_Orthros_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.AC_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Orthros_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Orthros_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Liturgy_EpistleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Liturgy_GospelTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.OCTO_TroparionTEXTTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSS_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Troparion3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Troparion3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Troparion3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.OCTO_TroparionTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Troparion3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_IsozikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Field2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_Field2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_Antiphons_PrayerTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.OCTO_AntiphonsPRAYERTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.OCTO_AntiphonsTEXTTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_HirmosTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_HirmosTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_HirmosTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_HirmosTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_HirmosTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_IsozikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_IsozikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_IsozikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_IsozikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_IsozikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_KinonikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_KinonikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_KinonikonTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.D_Post_CommunionTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Post_CommunionTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSS_Field2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSS_AntiphonsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Post_CommunionTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.Dt_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DD_ApolysisTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Field3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Special_BlessingsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DT_Field3TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Special_BlessingsTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.AC_Short_NameTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MenaionMiddleTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.MenaionBottomTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSt_Troparion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.M_Kondakion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_Kondakion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.T_Kondakion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_Kondakion1TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSAT_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.SSUN_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.OCTO_KondakionTextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSt_Troparion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DM_Kondakion2TextBox)
        Me.FlowLayoutPanel1.Controls.Add(Me.DSt_Field1TextBox)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 34)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1168, 601)
        Me.FlowLayoutPanel1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.TabIndex = 94
        '
        'SSAT_ApolysisTextBox
        '
        Me.SSAT_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_ApolysisTextBox.Name = "SSAT_ApolysisTextBox"
        Me.SSAT_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_ApolysisTextBox.TabIndex = 95
        '
        'SSUN_ApolysisTextBox
        '
        Me.SSUN_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_ApolysisTextBox.Name = "SSUN_ApolysisTextBox"
        Me.SSUN_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_ApolysisTextBox.TabIndex = 96
        '
        'D_ApolysisTextBox
        '
        Me.D_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_ApolysisTextBox.Name = "D_ApolysisTextBox"
        Me.D_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_ApolysisTextBox.TabIndex = 97
        '
        'T_ApolysisTextBox
        '
        Me.T_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_ApolysisTextBox.Name = "T_ApolysisTextBox"
        Me.T_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_ApolysisTextBox.TabIndex = 98
        '
        'M_ApolysisTextBox
        '
        Me.M_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_ApolysisTextBox.Name = "M_ApolysisTextBox"
        Me.M_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_ApolysisTextBox.TabIndex = 99
        '
        'DD_Post_CommunionTextBox
        '
        Me.DD_Post_CommunionTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Post_CommunionTextBox.Name = "DD_Post_CommunionTextBox"
        Me.DD_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Post_CommunionTextBox.TabIndex = 100
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.IsozikonViewer)
        Me.TabPage8.Controls.Add(Me.Panel6)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "ISOZIKON"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.TabPage8.TabIndex = 101
        '
        'SynaxarionTextBox
        '
        Me.SynaxarionTextBox.Location = New System.Drawing.Point(0, 34)
        Me.SynaxarionTextBox.Size = New System.Drawing.Size(1168, 601)
        Me.SynaxarionTextBox.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SynaxarionTextBox.Name = "SynaxarionTextBox"
        Me.SynaxarionTextBox.Multiline = True
        Me.SynaxarionTextBox.TabIndex = 102
        '
        'SSAT_Special_BlessingsTextBox
        '
        Me.SSAT_Special_BlessingsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Special_BlessingsTextBox.Name = "SSAT_Special_BlessingsTextBox"
        Me.SSAT_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Special_BlessingsTextBox.TabIndex = 103
        '
        'DSt_Troparion1TextBox1
        '
        Me.DSt_Troparion1TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.DSt_Troparion1TextBox1.Name = "DSt_Troparion1TextBox1"
        Me.DSt_Troparion1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Troparion1TextBox1.TabIndex = 104
        '
        'SSAT_Troparion1TextBox1
        '
        Me.SSAT_Troparion1TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Troparion1TextBox1.Name = "SSAT_Troparion1TextBox1"
        Me.SSAT_Troparion1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Troparion1TextBox1.TabIndex = 105
        '
        'TextBoxCover
        '
        Me.TextBoxCover.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxCover.Size = New System.Drawing.Size(1168, 635)
        Me.TextBoxCover.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBoxCover.Name = "TextBoxCover"
        Me.TextBoxCover.Multiline = True
        Me.TextBoxCover.ReadOnly = True
        Me.TextBoxCover.Text = "FOR THE BUILDER ONLY"
        Me.TextBoxCover.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxCover.TabIndex = 106
        '
        'D_Kondakion2TextBox
        '
        Me.D_Kondakion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Kondakion2TextBox.Name = "D_Kondakion2TextBox"
        Me.D_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Kondakion2TextBox.TabIndex = 107
        '
        'DD_Kondakion2TextBox
        '
        Me.DD_Kondakion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Kondakion2TextBox.Name = "DD_Kondakion2TextBox"
        Me.DD_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Kondakion2TextBox.TabIndex = 108
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.HirmoiViewer)
        Me.TabPage9.Controls.Add(Me.Panel7)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "HIRMOI"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.TabPage9.TabIndex = 109
        '
        'FastAbstinenceTextBox
        '
        Me.FastAbstinenceTextBox.Location = New System.Drawing.Point(0, 0)
        Me.FastAbstinenceTextBox.Size = New System.Drawing.Size(1168, 34)
        Me.FastAbstinenceTextBox.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FastAbstinenceTextBox.Name = "FastAbstinenceTextBox"
        Me.FastAbstinenceTextBox.TabIndex = 110
        '
        'BUILD_INDEX
        '
        Me.BUILD_INDEX.Location = New System.Drawing.Point(917, 83)
        Me.BUILD_INDEX.Size = New System.Drawing.Size(110, 26)
        Me.BUILD_INDEX.Name = "BUILD_INDEX"
        Me.BUILD_INDEX.Text = "BUILD INDEX"
        Me.BUILD_INDEX.UseVisualStyleBackColor = True
        Me.BUILD_INDEX.TabIndex = 111
        '
        'GOSpecial
        '
        Me.GOSpecial.Location = New System.Drawing.Point(1031, 83)
        Me.GOSpecial.Size = New System.Drawing.Size(110, 22)
        Me.GOSpecial.Name = "GOSpecial"
        Me.GOSpecial.TabIndex = 112
        '
        'MenaionBindingNavigator
        '
        Me.MenaionBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MenaionBindingNavigator.Size = New System.Drawing.Size(1168, 34)
        Me.MenaionBindingNavigator.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MenaionBindingNavigator.Name = "MenaionBindingNavigator"
        Me.MenaionBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MenaionBindingNavigator.BindingSource = Me.MenaionBindingSource
        Me.MenaionBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MenaionBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MenaionBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.MenaionBindingNavigatorSaveItem})
        Me.MenaionBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MenaionBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MenaionBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MenaionBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MenaionBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MenaionBindingNavigator.TabIndex = 113
        '
        'CalendarPanel
        '
        Me.CalendarPanel.Controls.Add(Me.DatePicker)
        Me.CalendarPanel.Controls.Add(Me.MinusOneYear)
        Me.CalendarPanel.Controls.Add(Me.MinusOneWeek)
        Me.CalendarPanel.Controls.Add(Me.MinusOneDay)
        Me.CalendarPanel.Controls.Add(Me.PlusOneDay)
        Me.CalendarPanel.Controls.Add(Me.PlusOneWeek)
        Me.CalendarPanel.Controls.Add(Me.PlusOneYear)
        Me.CalendarPanel.Controls.Add(Me.Label14)
        Me.CalendarPanel.Controls.Add(Me.EastrDte)
        Me.CalendarPanel.Controls.Add(Me.Label16)
        Me.CalendarPanel.Controls.Add(Me.CalendarToneBox)
        Me.CalendarPanel.Controls.Add(Me.Calculated_Tone)
        Me.CalendarPanel.Controls.Add(Me.Label17)
        Me.CalendarPanel.Controls.Add(Me.DialedCoordinator)
        Me.CalendarPanel.Controls.Add(Me.Label19)
        Me.CalendarPanel.Controls.Add(Me.TriodionCross)
        Me.CalendarPanel.Controls.Add(Me.Label20)
        Me.CalendarPanel.Controls.Add(Me.OctaveMarker)
        Me.CalendarPanel.Controls.Add(Me.Label18)
        Me.CalendarPanel.Controls.Add(Me.TRIODIONFeastComboBox)
        Me.CalendarPanel.Controls.Add(Me.FIND_OCCURENCES)
        Me.CalendarPanel.Controls.Add(Me.TriodionFLabel)
        Me.CalendarPanel.Controls.Add(Me.ProgressBar)
        Me.CalendarPanel.Location = New System.Drawing.Point(0, 0)
        Me.CalendarPanel.Size = New System.Drawing.Size(1184, 96)
        Me.CalendarPanel.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CalendarPanel.Name = "CalendarPanel"
        Me.CalendarPanel.TabIndex = 114
        '
        'DatePicker
        '
        Me.DatePicker.Location = New System.Drawing.Point(5, 5)
        Me.DatePicker.Size = New System.Drawing.Size(250, 26)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Long
        Me.DatePicker.TabIndex = 115
        '
        'MinusOneWeek
        '
        Me.MinusOneWeek.Location = New System.Drawing.Point(323, 5)
        Me.MinusOneWeek.Size = New System.Drawing.Size(60, 26)
        Me.MinusOneWeek.Name = "MinusOneWeek"
        Me.MinusOneWeek.Text = "- WEEK"
        Me.MinusOneWeek.UseVisualStyleBackColor = True
        Me.MinusOneWeek.TabIndex = 116
        '
        'PlusOneYear
        '
        Me.PlusOneYear.Location = New System.Drawing.Point(579, 5)
        Me.PlusOneYear.Size = New System.Drawing.Size(60, 26)
        Me.PlusOneYear.Name = "PlusOneYear"
        Me.PlusOneYear.Text = "+ YEAR"
        Me.PlusOneYear.UseVisualStyleBackColor = True
        Me.PlusOneYear.TabIndex = 117
        '
        'PlusOneWeek
        '
        Me.PlusOneWeek.Location = New System.Drawing.Point(515, 5)
        Me.PlusOneWeek.Size = New System.Drawing.Size(60, 26)
        Me.PlusOneWeek.Name = "PlusOneWeek"
        Me.PlusOneWeek.Text = "+ WEEK"
        Me.PlusOneWeek.UseVisualStyleBackColor = True
        Me.PlusOneWeek.TabIndex = 118
        '
        'MinusOneDay
        '
        Me.MinusOneDay.Location = New System.Drawing.Point(387, 5)
        Me.MinusOneDay.Size = New System.Drawing.Size(60, 26)
        Me.MinusOneDay.Name = "MinusOneDay"
        Me.MinusOneDay.Text = "- DAY"
        Me.MinusOneDay.UseVisualStyleBackColor = True
        Me.MinusOneDay.TabIndex = 119
        '
        'PlusOneDay
        '
        Me.PlusOneDay.Location = New System.Drawing.Point(451, 5)
        Me.PlusOneDay.Size = New System.Drawing.Size(60, 26)
        Me.PlusOneDay.Name = "PlusOneDay"
        Me.PlusOneDay.Text = "+ DAY"
        Me.PlusOneDay.UseVisualStyleBackColor = True
        Me.PlusOneDay.TabIndex = 120
        '
        'MinusOneYear
        '
        Me.MinusOneYear.Location = New System.Drawing.Point(259, 5)
        Me.MinusOneYear.Size = New System.Drawing.Size(60, 26)
        Me.MinusOneYear.Name = "MinusOneYear"
        Me.MinusOneYear.Text = "- YEAR"
        Me.MinusOneYear.UseVisualStyleBackColor = True
        Me.MinusOneYear.TabIndex = 121
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(5, 65)
        Me.ProgressBar.Size = New System.Drawing.Size(200, 22)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Maximum = 100
        Me.ProgressBar.TabIndex = 122
        '
        'CalendarToneBox
        '
        Me.CalendarToneBox.Location = New System.Drawing.Point(935, 5)
        Me.CalendarToneBox.Size = New System.Drawing.Size(90, 22)
        Me.CalendarToneBox.Name = "CalendarToneBox"
        Me.CalendarToneBox.TabIndex = 123
        '
        'DayPanel
        '
        Me.DayPanel.Controls.Add(Me.CalendarMiddleBox)
        Me.DayPanel.Controls.Add(Me.CalendarBottomBox)
        Me.DayPanel.Controls.Add(Me.CalendarOrthrosBox)
        Me.DayPanel.Controls.Add(Me.CalendarEpistleBox)
        Me.DayPanel.Controls.Add(Me.CalendarGospelBox)
        Me.DayPanel.Controls.Add(Me.MyTOPFeastTextbox)
        Me.DayPanel.Controls.Add(Me.MyBOTTOMFeastTextbox)
        Me.DayPanel.Controls.Add(Me.NQ14TextBox)
        Me.DayPanel.Controls.Add(Me.NQ13TextBox)
        Me.DayPanel.Controls.Add(Me.NQ12TextBox)
        Me.DayPanel.Controls.Add(Me.NQ11TextBox)
        Me.DayPanel.Controls.Add(Me.NQ10TextBox)
        Me.DayPanel.Controls.Add(Me.NQ9TextBox)
        Me.DayPanel.Controls.Add(Me.NQ8TextBox)
        Me.DayPanel.Controls.Add(Me.NQ7TextBox)
        Me.DayPanel.Controls.Add(Me.NQ6TextBox)
        Me.DayPanel.Controls.Add(Me.NQ5TextBox)
        Me.DayPanel.Controls.Add(Me.NQ4TextBox)
        Me.DayPanel.Controls.Add(Me.SQ1TextBox)
        Me.DayPanel.Controls.Add(Me.SQ2TextBox)
        Me.DayPanel.Controls.Add(Me.SQ3TextBox)
        Me.DayPanel.Controls.Add(Me.SQ4TextBox)
        Me.DayPanel.Controls.Add(Me.SQ5TextBox)
        Me.DayPanel.Controls.Add(Me.SQ7TextBox)
        Me.DayPanel.Controls.Add(Me.SQ8TextBox)
        Me.DayPanel.Controls.Add(Me.SQ9TextBox)
        Me.DayPanel.Controls.Add(Me.SQ10TextBox)
        Me.DayPanel.Controls.Add(Me.SQ11TextBox)
        Me.DayPanel.Controls.Add(Me.SQ12TextBox)
        Me.DayPanel.Controls.Add(Me.SQ13TextBox)
        Me.DayPanel.Location = New System.Drawing.Point(0, 0)
        Me.DayPanel.Size = New System.Drawing.Size(1168, 635)
        Me.DayPanel.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DayPanel.Name = "DayPanel"
        Me.DayPanel.TabIndex = 124
        '
        'MakeXMLBtn
        '
        Me.MakeXMLBtn.Location = New System.Drawing.Point(183, 5)
        Me.MakeXMLBtn.Size = New System.Drawing.Size(60, 26)
        Me.MakeXMLBtn.Name = "MakeXMLBtn"
        Me.MakeXMLBtn.Text = "XML"
        Me.MakeXMLBtn.UseVisualStyleBackColor = True
        Me.MakeXMLBtn.TabIndex = 125
        '
        'FIND_OCCURENCES
        '
        Me.FIND_OCCURENCES.Location = New System.Drawing.Point(947, 35)
        Me.FIND_OCCURENCES.Size = New System.Drawing.Size(60, 26)
        Me.FIND_OCCURENCES.Name = "FIND_OCCURENCES"
        Me.FIND_OCCURENCES.Text = "FIND"
        Me.FIND_OCCURENCES.UseVisualStyleBackColor = True
        Me.FIND_OCCURENCES.TabIndex = 126
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PRINTtypiconBTN)
        Me.Panel1.Controls.Add(Me.MakeExcelFile)
        Me.Panel1.Controls.Add(Me.MakeXMLBtn)
        Me.Panel1.Controls.Add(Me.USERSLOG)
        Me.Panel1.Controls.Add(Me.UPLOAD_TODAY_TYPICON)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Size = New System.Drawing.Size(1168, 34)
        Me.Panel1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 127
        '
        'MakeExcelFile
        '
        Me.MakeExcelFile.Location = New System.Drawing.Point(119, 5)
        Me.MakeExcelFile.Size = New System.Drawing.Size(60, 26)
        Me.MakeExcelFile.Name = "MakeExcelFile"
        Me.MakeExcelFile.Text = "EXCEL"
        Me.MakeExcelFile.UseVisualStyleBackColor = True
        Me.MakeExcelFile.TabIndex = 128
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LOGPlatformTextBox)
        Me.Panel2.Controls.Add(Me.GoFast_Abstinence)
        Me.Panel2.Controls.Add(Me.GoPetitions)
        Me.Panel2.Controls.Add(Me.CALidTextBox)
        Me.Panel2.Controls.Add(Me.MenaionQTextBox)
        Me.Panel2.Controls.Add(Me.TriodionQTextBox)
        Me.Panel2.Controls.Add(Me.AfterCrossQTextBox)
        Me.Panel2.Controls.Add(Me.DayQTextBox)
        Me.Panel2.Controls.Add(Me.LiturgyCALTextBox)
        Me.Panel2.Controls.Add(Me.IsozikonCALTextBox)
        Me.Panel2.Controls.Add(Me.KondakionCALTextBox)
        Me.Panel2.Controls.Add(Me.TrisagionQTextBox)
        Me.Panel2.Controls.Add(Me.HirmosCalTextBox)
        Me.Panel2.Controls.Add(Me.ApolysisCALTextBox)
        Me.Panel2.Controls.Add(Me.AscetismCALTextBox)
        Me.Panel2.Controls.Add(Me.FastIndex)
        Me.Panel2.Controls.Add(Me.PetitionsIndex)
        Me.Panel2.Controls.Add(Me.OrthrosIndex)
        Me.Panel2.Controls.Add(Me.SpecialIndex)
        Me.Panel2.Controls.Add(Me.ApolysisIndex)
        Me.Panel2.Controls.Add(Me.PostCIndex)
        Me.Panel2.Controls.Add(Me.KinonikonIndex)
        Me.Panel2.Controls.Add(Me.HirmosIndex)
        Me.Panel2.Controls.Add(Me.GospelIndex)
        Me.Panel2.Controls.Add(Me.EpistleIndex)
        Me.Panel2.Controls.Add(Me.TrisagionIndex)
        Me.Panel2.Controls.Add(Me.KondakionIndex)
        Me.Panel2.Controls.Add(Me.AntiphonIndex)
        Me.Panel2.Controls.Add(Me.LiturgyIndex)
        Me.Panel2.Controls.Add(Me.TitularIndex)
        Me.Panel2.Controls.Add(Me.Trop3Index)
        Me.Panel2.Controls.Add(Me.Trop2Index)
        Me.Panel2.Controls.Add(Me.Trop1Index)
        Me.Panel2.Controls.Add(Me.IsozikonIndex)
        Me.Panel2.Controls.Add(Me.SaveCHECKERBOARD)
        Me.Panel2.Controls.Add(Me.IndexTextBox)
        Me.Panel2.Controls.Add(Me.TrisagionINDEXTextBox)
        Me.Panel2.Controls.Add(Me.TrisagionTXTTextBox)
        Me.Panel2.Controls.Add(Me.BUILD_INDEX)
        Me.Panel2.Controls.Add(Me.GOSpecial)
        Me.Panel2.Controls.Add(Me.GOApolysis)
        Me.Panel2.Controls.Add(Me.GOPostCommunion)
        Me.Panel2.Controls.Add(Me.GOKinonikon)
        Me.Panel2.Controls.Add(Me.GOHirmos)
        Me.Panel2.Controls.Add(Me.GOGospel)
        Me.Panel2.Controls.Add(Me.GOEpistle)
        Me.Panel2.Controls.Add(Me.GOTrisagion)
        Me.Panel2.Controls.Add(Me.GOKondakion)
        Me.Panel2.Controls.Add(Me.GOAntiphon)
        Me.Panel2.Controls.Add(Me.GOLiturgy)
        Me.Panel2.Controls.Add(Me.GOTitular)
        Me.Panel2.Controls.Add(Me.GOTroparion3)
        Me.Panel2.Controls.Add(Me.GOTroparion2)
        Me.Panel2.Controls.Add(Me.GOTroparion1)
        Me.Panel2.Controls.Add(Me.GOIsozikon)
        Me.Panel2.Controls.Add(Me.GOOrthros)
        Me.Panel2.Controls.Add(Me.CheckerBoard_MenaionIndex)
        Me.Panel2.Controls.Add(Me.CheckerBoard_TriodionIndex)
        Me.Panel2.Controls.Add(Me.CheckerBoard_AfterCrossIndex)
        Me.Panel2.Controls.Add(Me.CheckerBoard_DayIndex)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Id)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Liturgy_Type)
        Me.Panel2.Controls.Add(Me.CBEmpty8TextBox)
        Me.Panel2.Controls.Add(Me.CBEmpty7TextBox)
        Me.Panel2.Controls.Add(Me.CBEmpty1TextBox)
        Me.Panel2.Controls.Add(Me.CheckerBoard_BOTTOM_BOX)
        Me.Panel2.Controls.Add(Me.CBEmpty3TextBox)
        Me.Panel2.Controls.Add(Me.CheckerBoard_UPPER_BOX)
        Me.Panel2.Controls.Add(Me.CBEmpty2TextBox)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Liturgy)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Menaion_Class)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Triodion_Class)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Orthros)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Gospel)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Epistle)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Special)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Apolysis)
        Me.Panel2.Controls.Add(Me.CheckerBoard_PostCommunion)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Kinonikon)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Hirmos)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Trisagion)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Isodhikon)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Antiphons)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Kondakion)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Trop1)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Titular)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Trop3)
        Me.Panel2.Controls.Add(Me.CheckerBoard_Trop2)
        Me.Panel2.Controls.Add(Me.LOGIndexTextBox)
        Me.Panel2.Controls.Add(Me.LOGDateTextBox)
        Me.Panel2.Controls.Add(Me.LOGTimeTextBox)
        Me.Panel2.Controls.Add(Me.LOGUserNameTextBox)
        Me.Panel2.Controls.Add(Me.LOGPCNameTextBox)
        Me.Panel2.Controls.Add(Me.LOGOSTextBox)
        Me.Panel2.Controls.Add(Me.LOGVersionTextBox)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Size = New System.Drawing.Size(1168, 635)
        Me.Panel2.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.AutoScroll = True
        Me.Panel2.TabIndex = 129
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabPage1)
        Me.MainTabControl.Controls.Add(Me.TabPage2)
        Me.MainTabControl.Controls.Add(Me.TabPage4)
        Me.MainTabControl.Controls.Add(Me.TabPage15)
        Me.MainTabControl.Controls.Add(Me.TabPage16)
        Me.MainTabControl.Controls.Add(Me.TabPage17)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 96)
        Me.MainTabControl.Size = New System.Drawing.Size(1184, 665)
        Me.MainTabControl.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.TabIndex = 130
        '
        'NQ14TextBox
        '
        Me.NQ14TextBox.Location = New System.Drawing.Point(937, 133)
        Me.NQ14TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ14TextBox.Name = "NQ14TextBox"
        Me.NQ14TextBox.TabIndex = 131
        '
        'NQ13TextBox
        '
        Me.NQ13TextBox.Location = New System.Drawing.Point(5, 197)
        Me.NQ13TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ13TextBox.Name = "NQ13TextBox"
        Me.NQ13TextBox.TabIndex = 132
        '
        'NQ12TextBox
        '
        Me.NQ12TextBox.Location = New System.Drawing.Point(189, 197)
        Me.NQ12TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ12TextBox.Name = "NQ12TextBox"
        Me.NQ12TextBox.TabIndex = 133
        '
        'NQ11TextBox
        '
        Me.NQ11TextBox.Location = New System.Drawing.Point(373, 197)
        Me.NQ11TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ11TextBox.Name = "NQ11TextBox"
        Me.NQ11TextBox.TabIndex = 134
        '
        'NQ10TextBox
        '
        Me.NQ10TextBox.Location = New System.Drawing.Point(557, 197)
        Me.NQ10TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ10TextBox.Name = "NQ10TextBox"
        Me.NQ10TextBox.TabIndex = 135
        '
        'NQ9TextBox
        '
        Me.NQ9TextBox.Location = New System.Drawing.Point(741, 197)
        Me.NQ9TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ9TextBox.Name = "NQ9TextBox"
        Me.NQ9TextBox.TabIndex = 136
        '
        'NQ8TextBox
        '
        Me.NQ8TextBox.Location = New System.Drawing.Point(925, 197)
        Me.NQ8TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ8TextBox.Name = "NQ8TextBox"
        Me.NQ8TextBox.TabIndex = 137
        '
        'NQ7TextBox
        '
        Me.NQ7TextBox.Location = New System.Drawing.Point(5, 223)
        Me.NQ7TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ7TextBox.Name = "NQ7TextBox"
        Me.NQ7TextBox.TabIndex = 138
        '
        'NQ6TextBox
        '
        Me.NQ6TextBox.Location = New System.Drawing.Point(189, 223)
        Me.NQ6TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ6TextBox.Name = "NQ6TextBox"
        Me.NQ6TextBox.TabIndex = 139
        '
        'NQ5TextBox
        '
        Me.NQ5TextBox.Location = New System.Drawing.Point(373, 223)
        Me.NQ5TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ5TextBox.Name = "NQ5TextBox"
        Me.NQ5TextBox.TabIndex = 140
        '
        'NQ4TextBox
        '
        Me.NQ4TextBox.Location = New System.Drawing.Point(557, 223)
        Me.NQ4TextBox.Size = New System.Drawing.Size(180, 22)
        Me.NQ4TextBox.Name = "NQ4TextBox"
        Me.NQ4TextBox.TabIndex = 141
        '
        'SQ1TextBox
        '
        Me.SQ1TextBox.Location = New System.Drawing.Point(741, 223)
        Me.SQ1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ1TextBox.Name = "SQ1TextBox"
        Me.SQ1TextBox.TabIndex = 142
        '
        'SQ2TextBox
        '
        Me.SQ2TextBox.Location = New System.Drawing.Point(925, 223)
        Me.SQ2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ2TextBox.Name = "SQ2TextBox"
        Me.SQ2TextBox.TabIndex = 143
        '
        'SQ3TextBox
        '
        Me.SQ3TextBox.Location = New System.Drawing.Point(5, 249)
        Me.SQ3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ3TextBox.Name = "SQ3TextBox"
        Me.SQ3TextBox.TabIndex = 144
        '
        'SQ4TextBox
        '
        Me.SQ4TextBox.Location = New System.Drawing.Point(189, 249)
        Me.SQ4TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ4TextBox.Name = "SQ4TextBox"
        Me.SQ4TextBox.TabIndex = 145
        '
        'SQ5TextBox
        '
        Me.SQ5TextBox.Location = New System.Drawing.Point(373, 249)
        Me.SQ5TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ5TextBox.Name = "SQ5TextBox"
        Me.SQ5TextBox.TabIndex = 146
        '
        'SQ7TextBox
        '
        Me.SQ7TextBox.Location = New System.Drawing.Point(557, 249)
        Me.SQ7TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ7TextBox.Name = "SQ7TextBox"
        Me.SQ7TextBox.TabIndex = 147
        '
        'SQ8TextBox
        '
        Me.SQ8TextBox.Location = New System.Drawing.Point(741, 249)
        Me.SQ8TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ8TextBox.Name = "SQ8TextBox"
        Me.SQ8TextBox.TabIndex = 148
        '
        'SQ9TextBox
        '
        Me.SQ9TextBox.Location = New System.Drawing.Point(925, 249)
        Me.SQ9TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ9TextBox.Name = "SQ9TextBox"
        Me.SQ9TextBox.TabIndex = 149
        '
        'SQ10TextBox
        '
        Me.SQ10TextBox.Location = New System.Drawing.Point(5, 275)
        Me.SQ10TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ10TextBox.Name = "SQ10TextBox"
        Me.SQ10TextBox.TabIndex = 150
        '
        'SQ11TextBox
        '
        Me.SQ11TextBox.Location = New System.Drawing.Point(189, 275)
        Me.SQ11TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ11TextBox.Name = "SQ11TextBox"
        Me.SQ11TextBox.TabIndex = 151
        '
        'SQ12TextBox
        '
        Me.SQ12TextBox.Location = New System.Drawing.Point(373, 275)
        Me.SQ12TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ12TextBox.Name = "SQ12TextBox"
        Me.SQ12TextBox.TabIndex = 152
        '
        'SQ13TextBox
        '
        Me.SQ13TextBox.Location = New System.Drawing.Point(557, 275)
        Me.SQ13TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SQ13TextBox.Name = "SQ13TextBox"
        Me.SQ13TextBox.TabIndex = 153
        '
        'CalendarGospelBox
        '
        Me.CalendarGospelBox.Location = New System.Drawing.Point(5, 133)
        Me.CalendarGospelBox.Size = New System.Drawing.Size(560, 60)
        Me.CalendarGospelBox.Name = "CalendarGospelBox"
        Me.CalendarGospelBox.Multiline = True
        Me.CalendarGospelBox.TabIndex = 154
        '
        'CalendarEpistleBox
        '
        Me.CalendarEpistleBox.Location = New System.Drawing.Point(569, 69)
        Me.CalendarEpistleBox.Size = New System.Drawing.Size(560, 60)
        Me.CalendarEpistleBox.Name = "CalendarEpistleBox"
        Me.CalendarEpistleBox.Multiline = True
        Me.CalendarEpistleBox.TabIndex = 155
        '
        'CalendarOrthrosBox
        '
        Me.CalendarOrthrosBox.Location = New System.Drawing.Point(5, 69)
        Me.CalendarOrthrosBox.Size = New System.Drawing.Size(560, 60)
        Me.CalendarOrthrosBox.Name = "CalendarOrthrosBox"
        Me.CalendarOrthrosBox.Multiline = True
        Me.CalendarOrthrosBox.TabIndex = 156
        '
        'CalendarBottomBox
        '
        Me.CalendarBottomBox.Location = New System.Drawing.Point(569, 5)
        Me.CalendarBottomBox.Size = New System.Drawing.Size(560, 60)
        Me.CalendarBottomBox.Name = "CalendarBottomBox"
        Me.CalendarBottomBox.Multiline = True
        Me.CalendarBottomBox.TabIndex = 157
        '
        'CalendarMiddleBox
        '
        Me.CalendarMiddleBox.Location = New System.Drawing.Point(5, 5)
        Me.CalendarMiddleBox.Size = New System.Drawing.Size(560, 60)
        Me.CalendarMiddleBox.Name = "CalendarMiddleBox"
        Me.CalendarMiddleBox.Multiline = True
        Me.CalendarMiddleBox.TabIndex = 158
        '
        'EastrDte
        '
        Me.EastrDte.Location = New System.Drawing.Point(742, 5)
        Me.EastrDte.Size = New System.Drawing.Size(90, 22)
        Me.EastrDte.Name = "EastrDte"
        Me.EastrDte.TabIndex = 159
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DayPanel)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "CALENDAR"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.TabIndex = 160
        '
        'PRINTtypiconBTN
        '
        Me.PRINTtypiconBTN.Location = New System.Drawing.Point(5, 5)
        Me.PRINTtypiconBTN.Size = New System.Drawing.Size(110, 26)
        Me.PRINTtypiconBTN.Name = "PRINTtypiconBTN"
        Me.PRINTtypiconBTN.Text = "PRINT TYPICON"
        Me.PRINTtypiconBTN.UseVisualStyleBackColor = True
        Me.PRINTtypiconBTN.TabIndex = 161
        '
        'Liturgy_Face
        '
        Me.Liturgy_Face.Location = New System.Drawing.Point(0, 34)
        Me.Liturgy_Face.Size = New System.Drawing.Size(1168, 601)
        Me.Liturgy_Face.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Liturgy_Face.Name = "Liturgy_Face"
        Me.Liturgy_Face.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Liturgy_Face.Text = ""
        Me.Liturgy_Face.TabIndex = 162
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.CommunionViewer)
        Me.TabPage10.Controls.Add(Me.Panel8)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "COMMUNION"
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.TabPage10.TabIndex = 163
        '
        'DialedCoordinator
        '
        Me.DialedCoordinator.Location = New System.Drawing.Point(104, 35)
        Me.DialedCoordinator.Size = New System.Drawing.Size(90, 22)
        Me.DialedCoordinator.Name = "DialedCoordinator"
        Me.DialedCoordinator.TabIndex = 164
        '
        'USERSLOG
        '
        Me.USERSLOG.Location = New System.Drawing.Point(247, 5)
        Me.USERSLOG.Size = New System.Drawing.Size(110, 26)
        Me.USERSLOG.Name = "USERSLOG"
        Me.USERSLOG.Text = "USERS LOG"
        Me.USERSLOG.UseVisualStyleBackColor = True
        Me.USERSLOG.TabIndex = 165
        '
        'UPLOAD_TODAY_TYPICON
        '
        Me.UPLOAD_TODAY_TYPICON.Location = New System.Drawing.Point(361, 5)
        Me.UPLOAD_TODAY_TYPICON.Size = New System.Drawing.Size(110, 26)
        Me.UPLOAD_TODAY_TYPICON.Name = "UPLOAD_TODAY_TYPICON"
        Me.UPLOAD_TODAY_TYPICON.Text = "UPLOAD TODAY"
        Me.UPLOAD_TODAY_TYPICON.UseVisualStyleBackColor = True
        Me.UPLOAD_TODAY_TYPICON.TabIndex = 166
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage15.Controls.Add(Me.MenaionBindingNavigator)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Text = "DATA"
        Me.TabPage15.UseVisualStyleBackColor = True
        Me.TabPage15.TabIndex = 167
        '
        'M_FeastTextBox
        '
        Me.M_FeastTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_FeastTextBox.Name = "M_FeastTextBox"
        Me.M_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_FeastTextBox.TabIndex = 168
        '
        'M_ClassTextBox
        '
        Me.M_ClassTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_ClassTextBox.Name = "M_ClassTextBox"
        Me.M_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_ClassTextBox.TabIndex = 169
        '
        'OctaveMarker
        '
        Me.OctaveMarker.Location = New System.Drawing.Point(490, 35)
        Me.OctaveMarker.Size = New System.Drawing.Size(90, 22)
        Me.OctaveMarker.Name = "OctaveMarker"
        Me.OctaveMarker.TabIndex = 170
        '
        'T_FeastTextBox
        '
        Me.T_FeastTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_FeastTextBox.Name = "T_FeastTextBox"
        Me.T_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_FeastTextBox.TabIndex = 171
        '
        'TriodionCross
        '
        Me.TriodionCross.Location = New System.Drawing.Point(297, 35)
        Me.TriodionCross.Size = New System.Drawing.Size(90, 22)
        Me.TriodionCross.Name = "TriodionCross"
        Me.TriodionCross.TabIndex = 172
        '
        'T_ClassTextBox
        '
        Me.T_ClassTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_ClassTextBox.Name = "T_ClassTextBox"
        Me.T_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_ClassTextBox.TabIndex = 173
        '
        'SSAT_FeastTextBox
        '
        Me.SSAT_FeastTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_FeastTextBox.Name = "SSAT_FeastTextBox"
        Me.SSAT_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_FeastTextBox.TabIndex = 174
        '
        'SSAT_ClassTextBox
        '
        Me.SSAT_ClassTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_ClassTextBox.Name = "SSAT_ClassTextBox"
        Me.SSAT_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_ClassTextBox.TabIndex = 175
        '
        'AC_FeastTextBox
        '
        Me.AC_FeastTextBox.Size = New System.Drawing.Size(180, 22)
        Me.AC_FeastTextBox.Name = "AC_FeastTextBox"
        Me.AC_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_FeastTextBox.TabIndex = 176
        '
        'AC_ClassTextBox
        '
        Me.AC_ClassTextBox.Size = New System.Drawing.Size(180, 22)
        Me.AC_ClassTextBox.Name = "AC_ClassTextBox"
        Me.AC_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_ClassTextBox.TabIndex = 177
        '
        'SSUN_FeastTextBox
        '
        Me.SSUN_FeastTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_FeastTextBox.Name = "SSUN_FeastTextBox"
        Me.SSUN_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Feast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_FeastTextBox.TabIndex = 178
        '
        'SSUN_ClassTextBox
        '
        Me.SSUN_ClassTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_ClassTextBox.Name = "SSUN_ClassTextBox"
        Me.SSUN_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Class", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_ClassTextBox.TabIndex = 179
        '
        'SubTabControl
        '
        Me.SubTabControl.Controls.Add(Me.TabPage6)
        Me.SubTabControl.Controls.Add(Me.TabPage18)
        Me.SubTabControl.Controls.Add(Me.TabPage7)
        Me.SubTabControl.Controls.Add(Me.TabPage8)
        Me.SubTabControl.Controls.Add(Me.TabPage9)
        Me.SubTabControl.Controls.Add(Me.TabPage10)
        Me.SubTabControl.Controls.Add(Me.TabPage12)
        Me.SubTabControl.Controls.Add(Me.TabPage14)
        Me.SubTabControl.Location = New System.Drawing.Point(0, 0)
        Me.SubTabControl.Size = New System.Drawing.Size(1168, 635)
        Me.SubTabControl.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SubTabControl.Name = "SubTabControl"
        Me.SubTabControl.TabIndex = 180
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Liturgy_Face)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TYPICON"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.TabIndex = 181
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SubTabControl)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "TEXTS"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage4.TabIndex = 182
        '
        'M_HirmosTextBox
        '
        Me.M_HirmosTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_HirmosTextBox.Name = "M_HirmosTextBox"
        Me.M_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_HirmosTextBox.TabIndex = 183
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.AntiphonsViewer)
        Me.TabPage12.Controls.Add(Me.Panel9)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Text = "ANTIPHONS"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.TabPage12.TabIndex = 184
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.NotesViewer)
        Me.TabPage14.Controls.Add(Me.NotesTBtn)
        Me.TabPage14.Controls.Add(Me.NotesMBtn)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Text = "NOTES"
        Me.TabPage14.UseVisualStyleBackColor = True
        Me.TabPage14.TabIndex = 185
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.TextBoxCover)
        Me.TabPage16.Controls.Add(Me.Panel2)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Text = "CHECKERBOARD"
        Me.TabPage16.UseVisualStyleBackColor = True
        Me.TabPage16.TabIndex = 186
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.SynaxarionTextBox)
        Me.TabPage17.Controls.Add(Me.FastAbstinenceTextBox)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Text = "NOTES"
        Me.TabPage17.UseVisualStyleBackColor = True
        Me.TabPage17.TabIndex = 187
        '
        'ReadingViewer
        '
        Me.ReadingViewer.Location = New System.Drawing.Point(0, 34)
        Me.ReadingViewer.Size = New System.Drawing.Size(1168, 566)
        Me.ReadingViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReadingViewer.Name = "ReadingViewer"
        Me.ReadingViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.ReadingViewer.Text = ""
        Me.ReadingViewer.TabIndex = 188
        '
        'DD_Liturgy_GospelTextBox
        '
        Me.DD_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Liturgy_GospelTextBox.Name = "DD_Liturgy_GospelTextBox"
        Me.DD_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Liturgy_GospelTextBox.TabIndex = 189
        '
        'DD_Liturgy_EpistleTextBox
        '
        Me.DD_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Liturgy_EpistleTextBox.Name = "DD_Liturgy_EpistleTextBox"
        Me.DD_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Liturgy_EpistleTextBox.TabIndex = 190
        '
        'EO_Orthros_Gospel_TextTextBox
        '
        Me.EO_Orthros_Gospel_TextTextBox.Size = New System.Drawing.Size(180, 22)
        Me.EO_Orthros_Gospel_TextTextBox.Name = "EO_Orthros_Gospel_TextTextBox"
        Me.EO_Orthros_Gospel_TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Orthros Gospel Text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EO_Orthros_Gospel_TextTextBox.TabIndex = 191
        '
        'DSt_Liturgy_GospelTextBox
        '
        Me.DSt_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSt_Liturgy_GospelTextBox.Name = "DSt_Liturgy_GospelTextBox"
        Me.DSt_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Liturgy_GospelTextBox.TabIndex = 192
        '
        'DSt_Liturgy_EpistleTextBox
        '
        Me.DSt_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSt_Liturgy_EpistleTextBox.Name = "DSt_Liturgy_EpistleTextBox"
        Me.DSt_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Liturgy_EpistleTextBox.TabIndex = 193
        '
        'DSS_Liturgy_GospelTextBox
        '
        Me.DSS_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSS_Liturgy_GospelTextBox.Name = "DSS_Liturgy_GospelTextBox"
        Me.DSS_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Liturgy_GospelTextBox.TabIndex = 194
        '
        'DSS_Liturgy_EpistleTextBox
        '
        Me.DSS_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSS_Liturgy_EpistleTextBox.Name = "DSS_Liturgy_EpistleTextBox"
        Me.DSS_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Liturgy_EpistleTextBox.TabIndex = 195
        '
        'AC_Gospel_TextTextBox
        '
        Me.AC_Gospel_TextTextBox.Size = New System.Drawing.Size(180, 22)
        Me.AC_Gospel_TextTextBox.Name = "AC_Gospel_TextTextBox"
        Me.AC_Gospel_TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Gospel_Text", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_Gospel_TextTextBox.TabIndex = 196
        '
        'Dt_Field1TextBox
        '
        Me.Dt_Field1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Field1TextBox.Name = "Dt_Field1TextBox"
        Me.Dt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Field1TextBox.TabIndex = 197
        '
        'Dt_Liturgy_GospelTextBox
        '
        Me.Dt_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Liturgy_GospelTextBox.Name = "Dt_Liturgy_GospelTextBox"
        Me.Dt_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Liturgy_GospelTextBox.TabIndex = 198
        '
        'Dt_Liturgy_EpistleTextBox
        '
        Me.Dt_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Liturgy_EpistleTextBox.Name = "Dt_Liturgy_EpistleTextBox"
        Me.Dt_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Liturgy_EpistleTextBox.TabIndex = 199
        '
        'DM_Field1TextBox
        '
        Me.DM_Field1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Field1TextBox.Name = "DM_Field1TextBox"
        Me.DM_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Field1TextBox.TabIndex = 200
        '
        'DM_Liturgy_GospelTextBox
        '
        Me.DM_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Liturgy_GospelTextBox.Name = "DM_Liturgy_GospelTextBox"
        Me.DM_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Liturgy_GospelTextBox.TabIndex = 201
        '
        'DM_Liturgy_EpistleTextBox
        '
        Me.DM_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Liturgy_EpistleTextBox.Name = "DM_Liturgy_EpistleTextBox"
        Me.DM_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Liturgy_EpistleTextBox.TabIndex = 202
        '
        'EO_Orthros_GospelTextBox
        '
        Me.EO_Orthros_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.EO_Orthros_GospelTextBox.Name = "EO_Orthros_GospelTextBox"
        Me.EO_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EothenaBindingSource, "EO-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EO_Orthros_GospelTextBox.TabIndex = 203
        '
        'D_Liturgy_EpistleTextBox
        '
        Me.D_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Liturgy_EpistleTextBox.Name = "D_Liturgy_EpistleTextBox"
        Me.D_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Liturgy_EpistleTextBox.TabIndex = 204
        '
        'D_Liturgy_GospelTextBox
        '
        Me.D_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Liturgy_GospelTextBox.Name = "D_Liturgy_GospelTextBox"
        Me.D_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Liturgy_GospelTextBox.TabIndex = 205
        '
        'SSUN_Liturgy_EpistleTextBox
        '
        Me.SSUN_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_Liturgy_EpistleTextBox.Name = "SSUN_Liturgy_EpistleTextBox"
        Me.SSUN_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Liturgy_EpistleTextBox.TabIndex = 206
        '
        'SSUN_Liturgy_GospelTextBox
        '
        Me.SSUN_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_Liturgy_GospelTextBox.Name = "SSUN_Liturgy_GospelTextBox"
        Me.SSUN_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Liturgy_GospelTextBox.TabIndex = 207
        '
        'AC_Liturgy_GospelTextBox
        '
        Me.AC_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.AC_Liturgy_GospelTextBox.Name = "AC_Liturgy_GospelTextBox"
        Me.AC_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_Liturgy_GospelTextBox.TabIndex = 208
        '
        'T_Orthros_GospelTextBox
        '
        Me.T_Orthros_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Orthros_GospelTextBox.Name = "T_Orthros_GospelTextBox"
        Me.T_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Orthros_GospelTextBox.TabIndex = 209
        '
        'T_Liturgy_EpistleTextBox
        '
        Me.T_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Liturgy_EpistleTextBox.Name = "T_Liturgy_EpistleTextBox"
        Me.T_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Liturgy_EpistleTextBox.TabIndex = 210
        '
        'T_Liturgy_GospelTextBox
        '
        Me.T_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Liturgy_GospelTextBox.Name = "T_Liturgy_GospelTextBox"
        Me.T_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Liturgy_GospelTextBox.TabIndex = 211
        '
        'SSAT_Liturgy_EpistleTextBox
        '
        Me.SSAT_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Liturgy_EpistleTextBox.Name = "SSAT_Liturgy_EpistleTextBox"
        Me.SSAT_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Liturgy_EpistleTextBox.TabIndex = 212
        '
        'SSAT_Liturgy_GospelTextBox
        '
        Me.SSAT_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Liturgy_GospelTextBox.Name = "SSAT_Liturgy_GospelTextBox"
        Me.SSAT_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Liturgy_GospelTextBox.TabIndex = 213
        '
        'M_Orthros_GospelTextBox
        '
        Me.M_Orthros_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Orthros_GospelTextBox.Name = "M_Orthros_GospelTextBox"
        Me.M_Orthros_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Orthros Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Orthros_GospelTextBox.TabIndex = 214
        '
        'M_Liturgy_EpistleTextBox
        '
        Me.M_Liturgy_EpistleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Liturgy_EpistleTextBox.Name = "M_Liturgy_EpistleTextBox"
        Me.M_Liturgy_EpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Epistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Liturgy_EpistleTextBox.TabIndex = 215
        '
        'M_Liturgy_GospelTextBox
        '
        Me.M_Liturgy_GospelTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Liturgy_GospelTextBox.Name = "M_Liturgy_GospelTextBox"
        Me.M_Liturgy_GospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Liturgy Gospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Liturgy_GospelTextBox.TabIndex = 216
        '
        'TropariaViewer
        '
        Me.TropariaViewer.Location = New System.Drawing.Point(0, 34)
        Me.TropariaViewer.Size = New System.Drawing.Size(1168, 566)
        Me.TropariaViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TropariaViewer.Name = "TropariaViewer"
        Me.TropariaViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.TropariaViewer.Text = ""
        Me.TropariaViewer.TabIndex = 217
        '
        'DD_Kondakion1TextBox
        '
        Me.DD_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Kondakion1TextBox.Name = "DD_Kondakion1TextBox"
        Me.DD_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Kondakion1TextBox.TabIndex = 218
        '
        'DD_Troparion2TextBox
        '
        Me.DD_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Troparion2TextBox.Name = "DD_Troparion2TextBox"
        Me.DD_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Troparion2TextBox.TabIndex = 219
        '
        'DD_Troparion1TextBox
        '
        Me.DD_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Troparion1TextBox.Name = "DD_Troparion1TextBox"
        Me.DD_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Troparion1TextBox.TabIndex = 220
        '
        'OCTO_TroparionTEXTTextBox
        '
        Me.OCTO_TroparionTEXTTextBox.Size = New System.Drawing.Size(180, 22)
        Me.OCTO_TroparionTEXTTextBox.Name = "OCTO_TroparionTEXTTextBox"
        Me.OCTO_TroparionTEXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-TroparionText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_TroparionTEXTTextBox.TabIndex = 221
        '
        'DSS_Troparion1TextBox
        '
        Me.DSS_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSS_Troparion1TextBox.Name = "DSS_Troparion1TextBox"
        Me.DSS_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Troparion1TextBox.TabIndex = 222
        '
        'Dt_Kondakion1TextBox
        '
        Me.Dt_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Kondakion1TextBox.Name = "Dt_Kondakion1TextBox"
        Me.Dt_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Kondakion1TextBox.TabIndex = 223
        '
        'Dt_Troparion3TextBox
        '
        Me.Dt_Troparion3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Troparion3TextBox.Name = "Dt_Troparion3TextBox"
        Me.Dt_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Troparion3TextBox.TabIndex = 224
        '
        'Dt_Troparion2TextBox
        '
        Me.Dt_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Troparion2TextBox.Name = "Dt_Troparion2TextBox"
        Me.Dt_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Troparion2TextBox.TabIndex = 225
        '
        'Dt_Troparion1TextBox
        '
        Me.Dt_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Troparion1TextBox.Name = "Dt_Troparion1TextBox"
        Me.Dt_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Troparion1TextBox.TabIndex = 226
        '
        'DM_Kondakion1TextBox
        '
        Me.DM_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Kondakion1TextBox.Name = "DM_Kondakion1TextBox"
        Me.DM_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Kondakion1TextBox.TabIndex = 227
        '
        'DM_Troparion3TextBox
        '
        Me.DM_Troparion3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Troparion3TextBox.Name = "DM_Troparion3TextBox"
        Me.DM_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Troparion3TextBox.TabIndex = 228
        '
        'DM_Troparion2TextBox
        '
        Me.DM_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Troparion2TextBox.Name = "DM_Troparion2TextBox"
        Me.DM_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Troparion2TextBox.TabIndex = 229
        '
        'DM_Troparion1TextBox
        '
        Me.DM_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Troparion1TextBox.Name = "DM_Troparion1TextBox"
        Me.DM_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Troparion1TextBox.TabIndex = 230
        '
        'SSUN_Troparion1TextBox
        '
        Me.SSUN_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_Troparion1TextBox.Name = "SSUN_Troparion1TextBox"
        Me.SSUN_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Troparion1TextBox.TabIndex = 231
        '
        'T_Troparion1TextBox
        '
        Me.T_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Troparion1TextBox.Name = "T_Troparion1TextBox"
        Me.T_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Troparion1TextBox.TabIndex = 232
        '
        'T_Kondakion1TextBox
        '
        Me.T_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Kondakion1TextBox.Name = "T_Kondakion1TextBox"
        Me.T_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Kondakion1TextBox.TabIndex = 233
        '
        'T_Troparion3TextBox
        '
        Me.T_Troparion3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Troparion3TextBox.Name = "T_Troparion3TextBox"
        Me.T_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Troparion3TextBox.TabIndex = 234
        '
        'T_Troparion2TextBox
        '
        Me.T_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Troparion2TextBox.Name = "T_Troparion2TextBox"
        Me.T_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Troparion2TextBox.TabIndex = 235
        '
        'OCTO_TroparionTextBox
        '
        Me.OCTO_TroparionTextBox.Size = New System.Drawing.Size(180, 22)
        Me.OCTO_TroparionTextBox.Name = "OCTO_TroparionTextBox"
        Me.OCTO_TroparionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Troparion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_TroparionTextBox.TabIndex = 236
        '
        'D_Troparion1TextBox
        '
        Me.D_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Troparion1TextBox.Name = "D_Troparion1TextBox"
        Me.D_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Troparion1TextBox.TabIndex = 237
        '
        'D_Troparion2TextBox
        '
        Me.D_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Troparion2TextBox.Name = "D_Troparion2TextBox"
        Me.D_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Troparion2TextBox.TabIndex = 238
        '
        'D_Kondakion1TextBox
        '
        Me.D_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Kondakion1TextBox.Name = "D_Kondakion1TextBox"
        Me.D_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Kondakion1TextBox.TabIndex = 239
        '
        'M_Kondakion1TextBox
        '
        Me.M_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Kondakion1TextBox.Name = "M_Kondakion1TextBox"
        Me.M_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Kondakion1TextBox.TabIndex = 240
        '
        'M_Troparion3TextBox
        '
        Me.M_Troparion3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Troparion3TextBox.Name = "M_Troparion3TextBox"
        Me.M_Troparion3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Troparion3TextBox.TabIndex = 241
        '
        'M_Troparion2TextBox
        '
        Me.M_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Troparion2TextBox.Name = "M_Troparion2TextBox"
        Me.M_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Troparion2TextBox.TabIndex = 242
        '
        'M_Troparion1TextBox
        '
        Me.M_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Troparion1TextBox.Name = "M_Troparion1TextBox"
        Me.M_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Troparion1TextBox.TabIndex = 243
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ReadingViewer)
        Me.TabPage6.Controls.Add(Me.Panel3)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "READINGS"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.TabPage6.TabIndex = 244
        '
        'M_IsozikonTextBox
        '
        Me.M_IsozikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_IsozikonTextBox.Name = "M_IsozikonTextBox"
        Me.M_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_IsozikonTextBox.TabIndex = 245
        '
        'M_AntiphonsTextBox
        '
        Me.M_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_AntiphonsTextBox.Name = "M_AntiphonsTextBox"
        Me.M_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_AntiphonsTextBox.TabIndex = 246
        '
        'DM_Field2TextBox
        '
        Me.DM_Field2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Field2TextBox.Name = "DM_Field2TextBox"
        Me.DM_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Field2TextBox.TabIndex = 247
        '
        'DM_AntiphonsTextBox
        '
        Me.DM_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_AntiphonsTextBox.Name = "DM_AntiphonsTextBox"
        Me.DM_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_AntiphonsTextBox.TabIndex = 248
        '
        'Dt_Field2TextBox
        '
        Me.Dt_Field2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_Field2TextBox.Name = "Dt_Field2TextBox"
        Me.Dt_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_Field2TextBox.TabIndex = 249
        '
        'Dt_AntiphonsTextBox
        '
        Me.Dt_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_AntiphonsTextBox.Name = "Dt_AntiphonsTextBox"
        Me.Dt_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_AntiphonsTextBox.TabIndex = 250
        '
        'DD_Antiphons_PrayerTextBox
        '
        Me.DD_Antiphons_PrayerTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_Antiphons_PrayerTextBox.Name = "DD_Antiphons_PrayerTextBox"
        Me.DD_Antiphons_PrayerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Antiphons Prayer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_Antiphons_PrayerTextBox.TabIndex = 251
        '
        'DD_AntiphonsTextBox
        '
        Me.DD_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_AntiphonsTextBox.Name = "DD_AntiphonsTextBox"
        Me.DD_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_AntiphonsTextBox.TabIndex = 252
        '
        'T_AntiphonsTextBox
        '
        Me.T_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_AntiphonsTextBox.Name = "T_AntiphonsTextBox"
        Me.T_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_AntiphonsTextBox.TabIndex = 253
        '
        'OCTO_AntiphonsPRAYERTextBox
        '
        Me.OCTO_AntiphonsPRAYERTextBox.Size = New System.Drawing.Size(180, 22)
        Me.OCTO_AntiphonsPRAYERTextBox.Name = "OCTO_AntiphonsPRAYERTextBox"
        Me.OCTO_AntiphonsPRAYERTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-AntiphonsPRAYER", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_AntiphonsPRAYERTextBox.TabIndex = 254
        '
        'OCTO_AntiphonsTEXTTextBox
        '
        Me.OCTO_AntiphonsTEXTTextBox.Size = New System.Drawing.Size(180, 22)
        Me.OCTO_AntiphonsTEXTTextBox.Name = "OCTO_AntiphonsTEXTTextBox"
        Me.OCTO_AntiphonsTEXTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-AntiphonsTEXT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_AntiphonsTEXTTextBox.TabIndex = 255
        '
        'AntiphonsViewer
        '
        Me.AntiphonsViewer.Location = New System.Drawing.Point(0, 34)
        Me.AntiphonsViewer.Size = New System.Drawing.Size(1168, 566)
        Me.AntiphonsViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.AntiphonsViewer.Name = "AntiphonsViewer"
        Me.AntiphonsViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.AntiphonsViewer.Text = ""
        Me.AntiphonsViewer.TabIndex = 256
        '
        'D_AntiphonsTextBox
        '
        Me.D_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_AntiphonsTextBox.Name = "D_AntiphonsTextBox"
        Me.D_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_AntiphonsTextBox.TabIndex = 257
        '
        'SSUN_AntiphonsTextBox
        '
        Me.SSUN_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_AntiphonsTextBox.Name = "SSUN_AntiphonsTextBox"
        Me.SSUN_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_AntiphonsTextBox.TabIndex = 258
        '
        'D_HirmosTextBox
        '
        Me.D_HirmosTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_HirmosTextBox.Name = "D_HirmosTextBox"
        Me.D_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_HirmosTextBox.TabIndex = 259
        '
        'T_HirmosTextBox
        '
        Me.T_HirmosTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_HirmosTextBox.Name = "T_HirmosTextBox"
        Me.T_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_HirmosTextBox.TabIndex = 260
        '
        'DM_HirmosTextBox
        '
        Me.DM_HirmosTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_HirmosTextBox.Name = "DM_HirmosTextBox"
        Me.DM_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_HirmosTextBox.TabIndex = 261
        '
        'Dt_HirmosTextBox
        '
        Me.Dt_HirmosTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_HirmosTextBox.Name = "Dt_HirmosTextBox"
        Me.Dt_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_HirmosTextBox.TabIndex = 262
        '
        'DD_HirmosTextBox
        '
        Me.DD_HirmosTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_HirmosTextBox.Name = "DD_HirmosTextBox"
        Me.DD_HirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Hirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_HirmosTextBox.TabIndex = 263
        '
        'Dt_IsozikonTextBox
        '
        Me.Dt_IsozikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_IsozikonTextBox.Name = "Dt_IsozikonTextBox"
        Me.Dt_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_IsozikonTextBox.TabIndex = 264
        '
        'DM_IsozikonTextBox
        '
        Me.DM_IsozikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_IsozikonTextBox.Name = "DM_IsozikonTextBox"
        Me.DM_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_IsozikonTextBox.TabIndex = 265
        '
        'DD_IsozikonTextBox
        '
        Me.DD_IsozikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_IsozikonTextBox.Name = "DD_IsozikonTextBox"
        Me.DD_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_IsozikonTextBox.TabIndex = 266
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TropariaViewer)
        Me.TabPage7.Controls.Add(Me.Panel5)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "TROPARIA"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.TabPage7.TabIndex = 267
        '
        'D_IsozikonTextBox
        '
        Me.D_IsozikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_IsozikonTextBox.Name = "D_IsozikonTextBox"
        Me.D_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_IsozikonTextBox.TabIndex = 268
        '
        'T_IsozikonTextBox
        '
        Me.T_IsozikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_IsozikonTextBox.Name = "T_IsozikonTextBox"
        Me.T_IsozikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Isozikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_IsozikonTextBox.TabIndex = 269
        '
        'Dt_KinonikonTextBox
        '
        Me.Dt_KinonikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_KinonikonTextBox.Name = "Dt_KinonikonTextBox"
        Me.Dt_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_KinonikonTextBox.TabIndex = 270
        '
        'DM_KinonikonTextBox
        '
        Me.DM_KinonikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_KinonikonTextBox.Name = "DM_KinonikonTextBox"
        Me.DM_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_KinonikonTextBox.TabIndex = 271
        '
        'DD_KinonikonTextBox
        '
        Me.DD_KinonikonTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_KinonikonTextBox.Name = "DD_KinonikonTextBox"
        Me.DD_KinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Kinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_KinonikonTextBox.TabIndex = 272
        '
        'D_Post_CommunionTextBox
        '
        Me.D_Post_CommunionTextBox.Size = New System.Drawing.Size(180, 22)
        Me.D_Post_CommunionTextBox.Name = "D_Post_CommunionTextBox"
        Me.D_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DailyBindingSource, "D-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.D_Post_CommunionTextBox.TabIndex = 273
        '
        'T_Post_CommunionTextBox
        '
        Me.T_Post_CommunionTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Post_CommunionTextBox.Name = "T_Post_CommunionTextBox"
        Me.T_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Post_CommunionTextBox.TabIndex = 274
        '
        'DSS_Field2TextBox
        '
        Me.DSS_Field2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSS_Field2TextBox.Name = "DSS_Field2TextBox"
        Me.DSS_Field2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Field2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_Field2TextBox.TabIndex = 275
        '
        'DSS_AntiphonsTextBox
        '
        Me.DSS_AntiphonsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSS_AntiphonsTextBox.Name = "DSS_AntiphonsTextBox"
        Me.DSS_AntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSunBindingSource, "dSS-Antiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSS_AntiphonsTextBox.TabIndex = 276
        '
        'IsozikonViewer
        '
        Me.IsozikonViewer.Location = New System.Drawing.Point(0, 34)
        Me.IsozikonViewer.Size = New System.Drawing.Size(1168, 566)
        Me.IsozikonViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.IsozikonViewer.Name = "IsozikonViewer"
        Me.IsozikonViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.IsozikonViewer.Text = ""
        Me.IsozikonViewer.TabIndex = 277
        '
        'AntiphonDBtn
        '
        Me.AntiphonDBtn.Location = New System.Drawing.Point(5, 5)
        Me.AntiphonDBtn.Size = New System.Drawing.Size(60, 26)
        Me.AntiphonDBtn.Name = "AntiphonDBtn"
        Me.AntiphonDBtn.Text = "D"
        Me.AntiphonDBtn.UseVisualStyleBackColor = True
        Me.AntiphonDBtn.TabIndex = 278
        '
        'AntiphonSSBtn
        '
        Me.AntiphonSSBtn.Location = New System.Drawing.Point(69, 5)
        Me.AntiphonSSBtn.Size = New System.Drawing.Size(60, 26)
        Me.AntiphonSSBtn.Name = "AntiphonSSBtn"
        Me.AntiphonSSBtn.Text = "SS"
        Me.AntiphonSSBtn.UseVisualStyleBackColor = True
        Me.AntiphonSSBtn.TabIndex = 279
        '
        'AntiphonTBtn
        '
        Me.AntiphonTBtn.Location = New System.Drawing.Point(133, 5)
        Me.AntiphonTBtn.Size = New System.Drawing.Size(60, 26)
        Me.AntiphonTBtn.Name = "AntiphonTBtn"
        Me.AntiphonTBtn.Text = "T"
        Me.AntiphonTBtn.UseVisualStyleBackColor = True
        Me.AntiphonTBtn.TabIndex = 280
        '
        'AntiphonMBtn
        '
        Me.AntiphonMBtn.Location = New System.Drawing.Point(197, 5)
        Me.AntiphonMBtn.Size = New System.Drawing.Size(60, 26)
        Me.AntiphonMBtn.Name = "AntiphonMBtn"
        Me.AntiphonMBtn.Text = "M"
        Me.AntiphonMBtn.UseVisualStyleBackColor = True
        Me.AntiphonMBtn.TabIndex = 281
        '
        'IsozikonDBtn
        '
        Me.IsozikonDBtn.Location = New System.Drawing.Point(5, 5)
        Me.IsozikonDBtn.Size = New System.Drawing.Size(60, 26)
        Me.IsozikonDBtn.Name = "IsozikonDBtn"
        Me.IsozikonDBtn.Text = "D"
        Me.IsozikonDBtn.UseVisualStyleBackColor = True
        Me.IsozikonDBtn.TabIndex = 282
        '
        'IsozikonTBtn
        '
        Me.IsozikonTBtn.Location = New System.Drawing.Point(69, 5)
        Me.IsozikonTBtn.Size = New System.Drawing.Size(60, 26)
        Me.IsozikonTBtn.Name = "IsozikonTBtn"
        Me.IsozikonTBtn.Text = "T"
        Me.IsozikonTBtn.UseVisualStyleBackColor = True
        Me.IsozikonTBtn.TabIndex = 283
        '
        'IsozikonMBtn
        '
        Me.IsozikonMBtn.Location = New System.Drawing.Point(133, 5)
        Me.IsozikonMBtn.Size = New System.Drawing.Size(60, 26)
        Me.IsozikonMBtn.Name = "IsozikonMBtn"
        Me.IsozikonMBtn.Text = "M"
        Me.IsozikonMBtn.UseVisualStyleBackColor = True
        Me.IsozikonMBtn.TabIndex = 284
        '
        'TropariaMBtn
        '
        Me.TropariaMBtn.Location = New System.Drawing.Point(5, 5)
        Me.TropariaMBtn.Size = New System.Drawing.Size(60, 26)
        Me.TropariaMBtn.Name = "TropariaMBtn"
        Me.TropariaMBtn.Text = "M"
        Me.TropariaMBtn.UseVisualStyleBackColor = True
        Me.TropariaMBtn.TabIndex = 285
        '
        'TropariaTBtn
        '
        Me.TropariaTBtn.Location = New System.Drawing.Point(69, 5)
        Me.TropariaTBtn.Size = New System.Drawing.Size(60, 26)
        Me.TropariaTBtn.Name = "TropariaTBtn"
        Me.TropariaTBtn.Text = "T"
        Me.TropariaTBtn.UseVisualStyleBackColor = True
        Me.TropariaTBtn.TabIndex = 286
        '
        'TropariaSSBtn
        '
        Me.TropariaSSBtn.Location = New System.Drawing.Point(133, 5)
        Me.TropariaSSBtn.Size = New System.Drawing.Size(60, 26)
        Me.TropariaSSBtn.Name = "TropariaSSBtn"
        Me.TropariaSSBtn.Text = "SS"
        Me.TropariaSSBtn.UseVisualStyleBackColor = True
        Me.TropariaSSBtn.TabIndex = 287
        '
        'TropariaDBtn
        '
        Me.TropariaDBtn.Location = New System.Drawing.Point(197, 5)
        Me.TropariaDBtn.Size = New System.Drawing.Size(60, 26)
        Me.TropariaDBtn.Name = "TropariaDBtn"
        Me.TropariaDBtn.Text = "D"
        Me.TropariaDBtn.UseVisualStyleBackColor = True
        Me.TropariaDBtn.TabIndex = 288
        '
        'TropariaOCTOBtn
        '
        Me.TropariaOCTOBtn.Location = New System.Drawing.Point(261, 5)
        Me.TropariaOCTOBtn.Size = New System.Drawing.Size(60, 26)
        Me.TropariaOCTOBtn.Name = "TropariaOCTOBtn"
        Me.TropariaOCTOBtn.Text = "OCTO"
        Me.TropariaOCTOBtn.UseVisualStyleBackColor = True
        Me.TropariaOCTOBtn.TabIndex = 289
        '
        'HirmosDBtn
        '
        Me.HirmosDBtn.Location = New System.Drawing.Point(5, 5)
        Me.HirmosDBtn.Size = New System.Drawing.Size(60, 26)
        Me.HirmosDBtn.Name = "HirmosDBtn"
        Me.HirmosDBtn.Text = "D"
        Me.HirmosDBtn.UseVisualStyleBackColor = True
        Me.HirmosDBtn.TabIndex = 290
        '
        'HirmosTBtn
        '
        Me.HirmosTBtn.Location = New System.Drawing.Point(69, 5)
        Me.HirmosTBtn.Size = New System.Drawing.Size(60, 26)
        Me.HirmosTBtn.Name = "HirmosTBtn"
        Me.HirmosTBtn.Text = "T"
        Me.HirmosTBtn.UseVisualStyleBackColor = True
        Me.HirmosTBtn.TabIndex = 291
        '
        'HirmosMBtn
        '
        Me.HirmosMBtn.Location = New System.Drawing.Point(133, 5)
        Me.HirmosMBtn.Size = New System.Drawing.Size(60, 26)
        Me.HirmosMBtn.Name = "HirmosMBtn"
        Me.HirmosMBtn.Text = "M"
        Me.HirmosMBtn.UseVisualStyleBackColor = True
        Me.HirmosMBtn.TabIndex = 292
        '
        'HirmoiViewer
        '
        Me.HirmoiViewer.Location = New System.Drawing.Point(0, 34)
        Me.HirmoiViewer.Size = New System.Drawing.Size(1168, 566)
        Me.HirmoiViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HirmoiViewer.Name = "HirmoiViewer"
        Me.HirmoiViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.HirmoiViewer.Text = ""
        Me.HirmoiViewer.TabIndex = 293
        '
        'M_Post_CommunionTextBox
        '
        Me.M_Post_CommunionTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Post_CommunionTextBox.Name = "M_Post_CommunionTextBox"
        Me.M_Post_CommunionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Post Communion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Post_CommunionTextBox.TabIndex = 294
        '
        'CommunionDBtn
        '
        Me.CommunionDBtn.Location = New System.Drawing.Point(5, 5)
        Me.CommunionDBtn.Size = New System.Drawing.Size(60, 26)
        Me.CommunionDBtn.Name = "CommunionDBtn"
        Me.CommunionDBtn.Text = "D"
        Me.CommunionDBtn.UseVisualStyleBackColor = True
        Me.CommunionDBtn.TabIndex = 295
        '
        'CommunionTBtn
        '
        Me.CommunionTBtn.Location = New System.Drawing.Point(69, 5)
        Me.CommunionTBtn.Size = New System.Drawing.Size(60, 26)
        Me.CommunionTBtn.Name = "CommunionTBtn"
        Me.CommunionTBtn.Text = "T"
        Me.CommunionTBtn.UseVisualStyleBackColor = True
        Me.CommunionTBtn.TabIndex = 296
        '
        'CommunionMBtn
        '
        Me.CommunionMBtn.Location = New System.Drawing.Point(133, 5)
        Me.CommunionMBtn.Size = New System.Drawing.Size(60, 26)
        Me.CommunionMBtn.Name = "CommunionMBtn"
        Me.CommunionMBtn.Text = "M"
        Me.CommunionMBtn.UseVisualStyleBackColor = True
        Me.CommunionMBtn.TabIndex = 297
        '
        'CommunionViewer
        '
        Me.CommunionViewer.Location = New System.Drawing.Point(0, 34)
        Me.CommunionViewer.Size = New System.Drawing.Size(1168, 566)
        Me.CommunionViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CommunionViewer.Name = "CommunionViewer"
        Me.CommunionViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.CommunionViewer.Text = ""
        Me.CommunionViewer.TabIndex = 298
        '
        'Dt_ApolysisTextBox
        '
        Me.Dt_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.Dt_ApolysisTextBox.Name = "Dt_ApolysisTextBox"
        Me.Dt_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dt_ApolysisTextBox.TabIndex = 299
        '
        'DM_ApolysisTextBox
        '
        Me.DM_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_ApolysisTextBox.Name = "DM_ApolysisTextBox"
        Me.DM_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_ApolysisTextBox.TabIndex = 300
        '
        'DD_ApolysisTextBox
        '
        Me.DD_ApolysisTextBox.Size = New System.Drawing.Size(180, 22)
        Me.DD_ApolysisTextBox.Name = "DD_ApolysisTextBox"
        Me.DD_ApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedDailyBindingSource, "dD-Apolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DD_ApolysisTextBox.TabIndex = 301
        '
        'DM_Field3TextBox
        '
        Me.DM_Field3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Field3TextBox.Name = "DM_Field3TextBox"
        Me.DM_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Field3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Field3TextBox.TabIndex = 302
        '
        'M_Special_BlessingsTextBox
        '
        Me.M_Special_BlessingsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Special_BlessingsTextBox.Name = "M_Special_BlessingsTextBox"
        Me.M_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Special_BlessingsTextBox.TabIndex = 303
        '
        'DT_Field3TextBox
        '
        Me.DT_Field3TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DT_Field3TextBox.Name = "DT_Field3TextBox"
        Me.DT_Field3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedTriodionBindingSource, "dt-Field3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DT_Field3TextBox.TabIndex = 304
        '
        'T_Special_BlessingsTextBox
        '
        Me.T_Special_BlessingsTextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Special_BlessingsTextBox.Name = "T_Special_BlessingsTextBox"
        Me.T_Special_BlessingsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Special Blessings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Special_BlessingsTextBox.TabIndex = 305
        '
        'NotesViewer
        '
        Me.NotesViewer.Location = New System.Drawing.Point(0, 0)
        Me.NotesViewer.Size = New System.Drawing.Size(1168, 600)
        Me.NotesViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.NotesViewer.Name = "NotesViewer"
        Me.NotesViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.NotesViewer.Text = ""
        Me.NotesViewer.TabIndex = 306
        '
        'NotesTBtn
        '
        Me.NotesTBtn.Location = New System.Drawing.Point(5, 5)
        Me.NotesTBtn.Size = New System.Drawing.Size(60, 26)
        Me.NotesTBtn.Name = "NotesTBtn"
        Me.NotesTBtn.Text = "T"
        Me.NotesTBtn.UseVisualStyleBackColor = True
        Me.NotesTBtn.TabIndex = 307
        '
        'NotesMBtn
        '
        Me.NotesMBtn.Location = New System.Drawing.Point(69, 5)
        Me.NotesMBtn.Size = New System.Drawing.Size(60, 26)
        Me.NotesMBtn.Name = "NotesMBtn"
        Me.NotesMBtn.Text = "M"
        Me.NotesMBtn.UseVisualStyleBackColor = True
        Me.NotesMBtn.TabIndex = 308
        '
        'ReadingSSBtn
        '
        Me.ReadingSSBtn.Location = New System.Drawing.Point(5, 5)
        Me.ReadingSSBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingSSBtn.Name = "ReadingSSBtn"
        Me.ReadingSSBtn.Text = "SS"
        Me.ReadingSSBtn.UseVisualStyleBackColor = True
        Me.ReadingSSBtn.TabIndex = 309
        '
        'ReadingACBtn
        '
        Me.ReadingACBtn.Location = New System.Drawing.Point(69, 5)
        Me.ReadingACBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingACBtn.Name = "ReadingACBtn"
        Me.ReadingACBtn.Text = "AC"
        Me.ReadingACBtn.UseVisualStyleBackColor = True
        Me.ReadingACBtn.TabIndex = 310
        '
        'ReadingTBtn
        '
        Me.ReadingTBtn.Location = New System.Drawing.Point(133, 5)
        Me.ReadingTBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingTBtn.Name = "ReadingTBtn"
        Me.ReadingTBtn.Text = "T"
        Me.ReadingTBtn.UseVisualStyleBackColor = True
        Me.ReadingTBtn.TabIndex = 311
        '
        'ReadingMBtn
        '
        Me.ReadingMBtn.Location = New System.Drawing.Point(197, 5)
        Me.ReadingMBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingMBtn.Name = "ReadingMBtn"
        Me.ReadingMBtn.Text = "M"
        Me.ReadingMBtn.UseVisualStyleBackColor = True
        Me.ReadingMBtn.TabIndex = 312
        '
        'ReadingDBtn
        '
        Me.ReadingDBtn.Location = New System.Drawing.Point(261, 5)
        Me.ReadingDBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingDBtn.Name = "ReadingDBtn"
        Me.ReadingDBtn.Text = "D"
        Me.ReadingDBtn.UseVisualStyleBackColor = True
        Me.ReadingDBtn.TabIndex = 313
        '
        'ReadingEOBtn
        '
        Me.ReadingEOBtn.Location = New System.Drawing.Point(325, 5)
        Me.ReadingEOBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingEOBtn.Name = "ReadingEOBtn"
        Me.ReadingEOBtn.Text = "EO"
        Me.ReadingEOBtn.UseVisualStyleBackColor = True
        Me.ReadingEOBtn.TabIndex = 314
        '
        'ReadingSTBtn
        '
        Me.ReadingSTBtn.Location = New System.Drawing.Point(389, 5)
        Me.ReadingSTBtn.Size = New System.Drawing.Size(60, 26)
        Me.ReadingSTBtn.Name = "ReadingSTBtn"
        Me.ReadingSTBtn.Text = "ST"
        Me.ReadingSTBtn.UseVisualStyleBackColor = True
        Me.ReadingSTBtn.TabIndex = 315
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.ScriptureViewer)
        Me.TabPage18.Controls.Add(Me.Panel4)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Text = "SCRIPTURE"
        Me.TabPage18.UseVisualStyleBackColor = True
        Me.TabPage18.TabIndex = 316
        '
        'ScriptureViewer
        '
        Me.ScriptureViewer.Location = New System.Drawing.Point(0, 34)
        Me.ScriptureViewer.Size = New System.Drawing.Size(1168, 566)
        Me.ScriptureViewer.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ScriptureViewer.Name = "ScriptureViewer"
        Me.ScriptureViewer.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.ScriptureViewer.Text = ""
        Me.ScriptureViewer.TabIndex = 317
        '
        'ScriptureSTBtn
        '
        Me.ScriptureSTBtn.Location = New System.Drawing.Point(5, 5)
        Me.ScriptureSTBtn.Size = New System.Drawing.Size(60, 26)
        Me.ScriptureSTBtn.Name = "ScriptureSTBtn"
        Me.ScriptureSTBtn.Text = "ST"
        Me.ScriptureSTBtn.UseVisualStyleBackColor = True
        Me.ScriptureSTBtn.TabIndex = 318
        '
        'ScriptureSSBtn
        '
        Me.ScriptureSSBtn.Location = New System.Drawing.Point(69, 5)
        Me.ScriptureSSBtn.Size = New System.Drawing.Size(60, 26)
        Me.ScriptureSSBtn.Name = "ScriptureSSBtn"
        Me.ScriptureSSBtn.Text = "SS"
        Me.ScriptureSSBtn.UseVisualStyleBackColor = True
        Me.ScriptureSSBtn.TabIndex = 319
        '
        'ScriptureTBtn
        '
        Me.ScriptureTBtn.Location = New System.Drawing.Point(133, 5)
        Me.ScriptureTBtn.Size = New System.Drawing.Size(60, 26)
        Me.ScriptureTBtn.Name = "ScriptureTBtn"
        Me.ScriptureTBtn.Text = "T"
        Me.ScriptureTBtn.UseVisualStyleBackColor = True
        Me.ScriptureTBtn.TabIndex = 320
        '
        'ScriptureMBtn
        '
        Me.ScriptureMBtn.Location = New System.Drawing.Point(197, 5)
        Me.ScriptureMBtn.Size = New System.Drawing.Size(60, 26)
        Me.ScriptureMBtn.Name = "ScriptureMBtn"
        Me.ScriptureMBtn.Text = "M"
        Me.ScriptureMBtn.UseVisualStyleBackColor = True
        Me.ScriptureMBtn.TabIndex = 321
        '
        'GOApolysis
        '
        Me.GOApolysis.Location = New System.Drawing.Point(5, 113)
        Me.GOApolysis.Size = New System.Drawing.Size(110, 22)
        Me.GOApolysis.Name = "GOApolysis"
        Me.GOApolysis.TabIndex = 322
        '
        'GOPostCommunion
        '
        Me.GOPostCommunion.Location = New System.Drawing.Point(119, 113)
        Me.GOPostCommunion.Size = New System.Drawing.Size(110, 22)
        Me.GOPostCommunion.Name = "GOPostCommunion"
        Me.GOPostCommunion.TabIndex = 323
        '
        'GOKinonikon
        '
        Me.GOKinonikon.Location = New System.Drawing.Point(233, 113)
        Me.GOKinonikon.Size = New System.Drawing.Size(110, 22)
        Me.GOKinonikon.Name = "GOKinonikon"
        Me.GOKinonikon.TabIndex = 324
        '
        'GOHirmos
        '
        Me.GOHirmos.Location = New System.Drawing.Point(347, 113)
        Me.GOHirmos.Size = New System.Drawing.Size(110, 22)
        Me.GOHirmos.Name = "GOHirmos"
        Me.GOHirmos.TabIndex = 325
        '
        'GOGospel
        '
        Me.GOGospel.Location = New System.Drawing.Point(461, 113)
        Me.GOGospel.Size = New System.Drawing.Size(110, 22)
        Me.GOGospel.Name = "GOGospel"
        Me.GOGospel.TabIndex = 326
        '
        'GOEpistle
        '
        Me.GOEpistle.Location = New System.Drawing.Point(575, 113)
        Me.GOEpistle.Size = New System.Drawing.Size(110, 22)
        Me.GOEpistle.Name = "GOEpistle"
        Me.GOEpistle.TabIndex = 327
        '
        'GOTrisagion
        '
        Me.GOTrisagion.Location = New System.Drawing.Point(689, 113)
        Me.GOTrisagion.Size = New System.Drawing.Size(110, 22)
        Me.GOTrisagion.Name = "GOTrisagion"
        Me.GOTrisagion.TabIndex = 328
        '
        'GOKondakion
        '
        Me.GOKondakion.Location = New System.Drawing.Point(803, 113)
        Me.GOKondakion.Size = New System.Drawing.Size(110, 22)
        Me.GOKondakion.Name = "GOKondakion"
        Me.GOKondakion.TabIndex = 329
        '
        'GOAntiphon
        '
        Me.GOAntiphon.Location = New System.Drawing.Point(917, 113)
        Me.GOAntiphon.Size = New System.Drawing.Size(110, 22)
        Me.GOAntiphon.Name = "GOAntiphon"
        Me.GOAntiphon.TabIndex = 330
        '
        'GOLiturgy
        '
        Me.GOLiturgy.Location = New System.Drawing.Point(1031, 113)
        Me.GOLiturgy.Size = New System.Drawing.Size(110, 22)
        Me.GOLiturgy.Name = "GOLiturgy"
        Me.GOLiturgy.TabIndex = 331
        '
        'GOTitular
        '
        Me.GOTitular.Location = New System.Drawing.Point(5, 139)
        Me.GOTitular.Size = New System.Drawing.Size(110, 22)
        Me.GOTitular.Name = "GOTitular"
        Me.GOTitular.TabIndex = 332
        '
        'GOTroparion3
        '
        Me.GOTroparion3.Location = New System.Drawing.Point(119, 139)
        Me.GOTroparion3.Size = New System.Drawing.Size(110, 22)
        Me.GOTroparion3.Name = "GOTroparion3"
        Me.GOTroparion3.TabIndex = 333
        '
        'GOTroparion2
        '
        Me.GOTroparion2.Location = New System.Drawing.Point(233, 139)
        Me.GOTroparion2.Size = New System.Drawing.Size(110, 22)
        Me.GOTroparion2.Name = "GOTroparion2"
        Me.GOTroparion2.TabIndex = 334
        '
        'GOTroparion1
        '
        Me.GOTroparion1.Location = New System.Drawing.Point(347, 139)
        Me.GOTroparion1.Size = New System.Drawing.Size(110, 22)
        Me.GOTroparion1.Name = "GOTroparion1"
        Me.GOTroparion1.TabIndex = 335
        '
        'GOIsozikon
        '
        Me.GOIsozikon.Location = New System.Drawing.Point(461, 139)
        Me.GOIsozikon.Size = New System.Drawing.Size(110, 22)
        Me.GOIsozikon.Name = "GOIsozikon"
        Me.GOIsozikon.TabIndex = 336
        '
        'GOOrthros
        '
        Me.GOOrthros.Location = New System.Drawing.Point(575, 139)
        Me.GOOrthros.Size = New System.Drawing.Size(110, 22)
        Me.GOOrthros.Name = "GOOrthros"
        Me.GOOrthros.TabIndex = 337
        '
        'CheckerBoard_MenaionIndex
        '
        Me.CheckerBoard_MenaionIndex.Location = New System.Drawing.Point(689, 139)
        Me.CheckerBoard_MenaionIndex.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_MenaionIndex.Name = "CheckerBoard_MenaionIndex"
        Me.CheckerBoard_MenaionIndex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBMenaionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_MenaionIndex.TabIndex = 338
        '
        'CheckerBoard_TriodionIndex
        '
        Me.CheckerBoard_TriodionIndex.Location = New System.Drawing.Point(803, 139)
        Me.CheckerBoard_TriodionIndex.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_TriodionIndex.Name = "CheckerBoard_TriodionIndex"
        Me.CheckerBoard_TriodionIndex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTriodionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_TriodionIndex.TabIndex = 339
        '
        'CheckerBoard_AfterCrossIndex
        '
        Me.CheckerBoard_AfterCrossIndex.Location = New System.Drawing.Point(917, 139)
        Me.CheckerBoard_AfterCrossIndex.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_AfterCrossIndex.Name = "CheckerBoard_AfterCrossIndex"
        Me.CheckerBoard_AfterCrossIndex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBAfterCrossQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_AfterCrossIndex.TabIndex = 340
        '
        'CheckerBoard_DayIndex
        '
        Me.CheckerBoard_DayIndex.Location = New System.Drawing.Point(1031, 139)
        Me.CheckerBoard_DayIndex.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_DayIndex.Name = "CheckerBoard_DayIndex"
        Me.CheckerBoard_DayIndex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBDayQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_DayIndex.TabIndex = 341
        '
        'CheckerBoard_Id
        '
        Me.CheckerBoard_Id.Location = New System.Drawing.Point(5, 165)
        Me.CheckerBoard_Id.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Id.Name = "CheckerBoard_Id"
        Me.CheckerBoard_Id.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Id.TabIndex = 342
        '
        'CheckerBoard_Liturgy_Type
        '
        Me.CheckerBoard_Liturgy_Type.Location = New System.Drawing.Point(119, 165)
        Me.CheckerBoard_Liturgy_Type.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Liturgy_Type.Name = "CheckerBoard_Liturgy_Type"
        Me.CheckerBoard_Liturgy_Type.TabIndex = 343
        '
        'CBEmpty8TextBox
        '
        Me.CBEmpty8TextBox.Location = New System.Drawing.Point(233, 165)
        Me.CBEmpty8TextBox.Size = New System.Drawing.Size(110, 22)
        Me.CBEmpty8TextBox.Name = "CBEmpty8TextBox"
        Me.CBEmpty8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty8TextBox.TabIndex = 344
        '
        'CBEmpty7TextBox
        '
        Me.CBEmpty7TextBox.Location = New System.Drawing.Point(347, 165)
        Me.CBEmpty7TextBox.Size = New System.Drawing.Size(110, 22)
        Me.CBEmpty7TextBox.Name = "CBEmpty7TextBox"
        Me.CBEmpty7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty7TextBox.TabIndex = 345
        '
        'CBEmpty1TextBox
        '
        Me.CBEmpty1TextBox.Location = New System.Drawing.Point(461, 165)
        Me.CBEmpty1TextBox.Size = New System.Drawing.Size(110, 22)
        Me.CBEmpty1TextBox.Name = "CBEmpty1TextBox"
        Me.CBEmpty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty1TextBox.TabIndex = 346
        '
        'CheckerBoard_BOTTOM_BOX
        '
        Me.CheckerBoard_BOTTOM_BOX.Location = New System.Drawing.Point(575, 165)
        Me.CheckerBoard_BOTTOM_BOX.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_BOTTOM_BOX.Name = "CheckerBoard_BOTTOM_BOX"
        Me.CheckerBoard_BOTTOM_BOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_BOTTOM_BOX.TabIndex = 347
        '
        'CBEmpty3TextBox
        '
        Me.CBEmpty3TextBox.Location = New System.Drawing.Point(689, 165)
        Me.CBEmpty3TextBox.Size = New System.Drawing.Size(110, 22)
        Me.CBEmpty3TextBox.Name = "CBEmpty3TextBox"
        Me.CBEmpty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty3TextBox.TabIndex = 348
        '
        'CheckerBoard_UPPER_BOX
        '
        Me.CheckerBoard_UPPER_BOX.Location = New System.Drawing.Point(803, 165)
        Me.CheckerBoard_UPPER_BOX.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_UPPER_BOX.Name = "CheckerBoard_UPPER_BOX"
        Me.CheckerBoard_UPPER_BOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_UPPER_BOX.TabIndex = 349
        '
        'CBEmpty2TextBox
        '
        Me.CBEmpty2TextBox.Location = New System.Drawing.Point(917, 165)
        Me.CBEmpty2TextBox.Size = New System.Drawing.Size(110, 22)
        Me.CBEmpty2TextBox.Name = "CBEmpty2TextBox"
        Me.CBEmpty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty2TextBox.TabIndex = 350
        '
        'CheckerBoard_Liturgy
        '
        Me.CheckerBoard_Liturgy.Location = New System.Drawing.Point(1031, 165)
        Me.CheckerBoard_Liturgy.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Liturgy.Name = "CheckerBoard_Liturgy"
        Me.CheckerBoard_Liturgy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBLiturgy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Liturgy.TabIndex = 351
        '
        'CheckerBoard_Menaion_Class
        '
        Me.CheckerBoard_Menaion_Class.Location = New System.Drawing.Point(5, 191)
        Me.CheckerBoard_Menaion_Class.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Menaion_Class.Name = "CheckerBoard_Menaion_Class"
        Me.CheckerBoard_Menaion_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Menaion_Class.TabIndex = 352
        '
        'CheckerBoard_Triodion_Class
        '
        Me.CheckerBoard_Triodion_Class.Location = New System.Drawing.Point(119, 191)
        Me.CheckerBoard_Triodion_Class.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Triodion_Class.Name = "CheckerBoard_Triodion_Class"
        Me.CheckerBoard_Triodion_Class.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEmpty10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Triodion_Class.TabIndex = 353
        '
        'CheckerBoard_Orthros
        '
        Me.CheckerBoard_Orthros.Location = New System.Drawing.Point(233, 191)
        Me.CheckerBoard_Orthros.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Orthros.Name = "CheckerBoard_Orthros"
        Me.CheckerBoard_Orthros.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBOrthros", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Orthros.TabIndex = 354
        '
        'CheckerBoard_Gospel
        '
        Me.CheckerBoard_Gospel.Location = New System.Drawing.Point(347, 191)
        Me.CheckerBoard_Gospel.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Gospel.Name = "CheckerBoard_Gospel"
        Me.CheckerBoard_Gospel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBGospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Gospel.TabIndex = 355
        '
        'CheckerBoard_Epistle
        '
        Me.CheckerBoard_Epistle.Location = New System.Drawing.Point(461, 191)
        Me.CheckerBoard_Epistle.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Epistle.Name = "CheckerBoard_Epistle"
        Me.CheckerBoard_Epistle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBEpistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Epistle.TabIndex = 356
        '
        'CheckerBoard_Special
        '
        Me.CheckerBoard_Special.Location = New System.Drawing.Point(575, 191)
        Me.CheckerBoard_Special.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Special.Name = "CheckerBoard_Special"
        Me.CheckerBoard_Special.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBSpecial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Special.TabIndex = 357
        '
        'CheckerBoard_Apolysis
        '
        Me.CheckerBoard_Apolysis.Location = New System.Drawing.Point(689, 191)
        Me.CheckerBoard_Apolysis.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Apolysis.Name = "CheckerBoard_Apolysis"
        Me.CheckerBoard_Apolysis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBApolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Apolysis.TabIndex = 358
        '
        'CheckerBoard_PostCommunion
        '
        Me.CheckerBoard_PostCommunion.Location = New System.Drawing.Point(803, 191)
        Me.CheckerBoard_PostCommunion.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_PostCommunion.Name = "CheckerBoard_PostCommunion"
        Me.CheckerBoard_PostCommunion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBPostCom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_PostCommunion.TabIndex = 359
        '
        'CheckerBoard_Kinonikon
        '
        Me.CheckerBoard_Kinonikon.Location = New System.Drawing.Point(917, 191)
        Me.CheckerBoard_Kinonikon.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Kinonikon.Name = "CheckerBoard_Kinonikon"
        Me.CheckerBoard_Kinonikon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBKinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Kinonikon.TabIndex = 360
        '
        'CheckerBoard_Hirmos
        '
        Me.CheckerBoard_Hirmos.Location = New System.Drawing.Point(1031, 191)
        Me.CheckerBoard_Hirmos.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Hirmos.Name = "CheckerBoard_Hirmos"
        Me.CheckerBoard_Hirmos.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBHirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Hirmos.TabIndex = 361
        '
        'CheckerBoard_Trisagion
        '
        Me.CheckerBoard_Trisagion.Location = New System.Drawing.Point(5, 217)
        Me.CheckerBoard_Trisagion.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Trisagion.Name = "CheckerBoard_Trisagion"
        Me.CheckerBoard_Trisagion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Trisagion.TabIndex = 362
        '
        'CheckerBoard_Isodhikon
        '
        Me.CheckerBoard_Isodhikon.Location = New System.Drawing.Point(119, 217)
        Me.CheckerBoard_Isodhikon.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Isodhikon.Name = "CheckerBoard_Isodhikon"
        Me.CheckerBoard_Isodhikon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBIsodhikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Isodhikon.TabIndex = 363
        '
        'CheckerBoard_Antiphons
        '
        Me.CheckerBoard_Antiphons.Location = New System.Drawing.Point(233, 217)
        Me.CheckerBoard_Antiphons.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Antiphons.Name = "CheckerBoard_Antiphons"
        Me.CheckerBoard_Antiphons.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBAntiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Antiphons.TabIndex = 364
        '
        'CheckerBoard_Kondakion
        '
        Me.CheckerBoard_Kondakion.Location = New System.Drawing.Point(347, 217)
        Me.CheckerBoard_Kondakion.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Kondakion.Name = "CheckerBoard_Kondakion"
        Me.CheckerBoard_Kondakion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBKondakion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Kondakion.TabIndex = 365
        '
        'CheckerBoard_Trop1
        '
        Me.CheckerBoard_Trop1.Location = New System.Drawing.Point(461, 217)
        Me.CheckerBoard_Trop1.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Trop1.Name = "CheckerBoard_Trop1"
        Me.CheckerBoard_Trop1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrop1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Trop1.TabIndex = 366
        '
        'CheckerBoard_Titular
        '
        Me.CheckerBoard_Titular.Location = New System.Drawing.Point(575, 217)
        Me.CheckerBoard_Titular.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Titular.Name = "CheckerBoard_Titular"
        Me.CheckerBoard_Titular.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTitular", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Titular.TabIndex = 367
        '
        'CheckerBoard_Trop3
        '
        Me.CheckerBoard_Trop3.Location = New System.Drawing.Point(689, 217)
        Me.CheckerBoard_Trop3.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Trop3.Name = "CheckerBoard_Trop3"
        Me.CheckerBoard_Trop3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrop3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Trop3.TabIndex = 368
        '
        'CheckerBoard_Trop2
        '
        Me.CheckerBoard_Trop2.Location = New System.Drawing.Point(803, 217)
        Me.CheckerBoard_Trop2.Size = New System.Drawing.Size(110, 22)
        Me.CheckerBoard_Trop2.Name = "CheckerBoard_Trop2"
        Me.CheckerBoard_Trop2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBTrop2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckerBoard_Trop2.TabIndex = 369
        '
        'AC_Short_NameTextBox
        '
        Me.AC_Short_NameTextBox.Size = New System.Drawing.Size(180, 22)
        Me.AC_Short_NameTextBox.Name = "AC_Short_NameTextBox"
        Me.AC_Short_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AfterCrossBindingSource, "AC-Short Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AC_Short_NameTextBox.TabIndex = 370
        '
        'MenaionMiddleTextBox
        '
        Me.MenaionMiddleTextBox.Size = New System.Drawing.Size(180, 22)
        Me.MenaionMiddleTextBox.Name = "MenaionMiddleTextBox"
        Me.MenaionMiddleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Middle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenaionMiddleTextBox.TabIndex = 371
        '
        'MenaionBottomTextBox
        '
        Me.MenaionBottomTextBox.Size = New System.Drawing.Size(180, 22)
        Me.MenaionBottomTextBox.Name = "MenaionBottomTextBox"
        Me.MenaionBottomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WorkMenaionBindingSource, "Bottom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MenaionBottomTextBox.TabIndex = 372
        '
        'MyTOPFeastTextbox
        '
        Me.MyTOPFeastTextbox.Location = New System.Drawing.Point(569, 133)
        Me.MyTOPFeastTextbox.Size = New System.Drawing.Size(180, 22)
        Me.MyTOPFeastTextbox.Name = "MyTOPFeastTextbox"
        Me.MyTOPFeastTextbox.TabIndex = 373
        '
        'MyBOTTOMFeastTextbox
        '
        Me.MyBOTTOMFeastTextbox.Location = New System.Drawing.Point(753, 133)
        Me.MyBOTTOMFeastTextbox.Size = New System.Drawing.Size(180, 22)
        Me.MyBOTTOMFeastTextbox.Name = "MyBOTTOMFeastTextbox"
        Me.MyBOTTOMFeastTextbox.TabIndex = 374
        '
        'SSAT_Troparion1TextBox
        '
        Me.SSAT_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Troparion1TextBox.Name = "SSAT_Troparion1TextBox"
        Me.SSAT_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Troparion1TextBox.TabIndex = 375
        '
        'DSt_Troparion1TextBox
        '
        Me.DSt_Troparion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSt_Troparion1TextBox.Name = "DSt_Troparion1TextBox"
        Me.DSt_Troparion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Troparion1TextBox.TabIndex = 376
        '
        'M_Kondakion2TextBox
        '
        Me.M_Kondakion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.M_Kondakion2TextBox.Name = "M_Kondakion2TextBox"
        Me.M_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MenaionBindingSource, "M-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.M_Kondakion2TextBox.TabIndex = 377
        '
        'SSUN_Kondakion2TextBox
        '
        Me.SSUN_Kondakion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_Kondakion2TextBox.Name = "SSUN_Kondakion2TextBox"
        Me.SSUN_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Kondakion2TextBox.TabIndex = 378
        '
        'T_Kondakion2TextBox
        '
        Me.T_Kondakion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.T_Kondakion2TextBox.Name = "T_Kondakion2TextBox"
        Me.T_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.T_Kondakion2TextBox.TabIndex = 379
        '
        'SSAT_Kondakion1TextBox
        '
        Me.SSAT_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Kondakion1TextBox.Name = "SSAT_Kondakion1TextBox"
        Me.SSAT_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Kondakion1TextBox.TabIndex = 380
        '
        'SSUN_Kondakion1TextBox
        '
        Me.SSUN_Kondakion1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_Kondakion1TextBox.Name = "SSUN_Kondakion1TextBox"
        Me.SSUN_Kondakion1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Kondakion1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Kondakion1TextBox.TabIndex = 381
        '
        'SSAT_Troparion2TextBox
        '
        Me.SSAT_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSAT_Troparion2TextBox.Name = "SSAT_Troparion2TextBox"
        Me.SSAT_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSaturdayBindingSource, "SSAT-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSAT_Troparion2TextBox.TabIndex = 382
        '
        'SSUN_Troparion2TextBox
        '
        Me.SSUN_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.SSUN_Troparion2TextBox.Name = "SSUN_Troparion2TextBox"
        Me.SSUN_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialSunBindingSource, "SSUN-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SSUN_Troparion2TextBox.TabIndex = 383
        '
        'OCTO_KondakionTextBox
        '
        Me.OCTO_KondakionTextBox.Size = New System.Drawing.Size(180, 22)
        Me.OCTO_KondakionTextBox.Name = "OCTO_KondakionTextBox"
        Me.OCTO_KondakionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OCTOECHOSBindingSource, "OCTO-Kondakion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OCTO_KondakionTextBox.TabIndex = 384
        '
        'DSt_Troparion2TextBox
        '
        Me.DSt_Troparion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSt_Troparion2TextBox.Name = "DSt_Troparion2TextBox"
        Me.DSt_Troparion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Troparion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Troparion2TextBox.TabIndex = 385
        '
        'DM_Kondakion2TextBox
        '
        Me.DM_Kondakion2TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DM_Kondakion2TextBox.Name = "DM_Kondakion2TextBox"
        Me.DM_Kondakion2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedMenaionBindingSource, "dM-Kondakion2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DM_Kondakion2TextBox.TabIndex = 386
        '
        'DSt_Field1TextBox
        '
        Me.DSt_Field1TextBox.Size = New System.Drawing.Size(180, 22)
        Me.DSt_Field1TextBox.Name = "DSt_Field1TextBox"
        Me.DSt_Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailedSSatBindingSource, "dSt-Field1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DSt_Field1TextBox.TabIndex = 387
        '
        'LOGIndexTextBox
        '
        Me.LOGIndexTextBox.Location = New System.Drawing.Point(917, 217)
        Me.LOGIndexTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGIndexTextBox.Name = "LOGIndexTextBox"
        Me.LOGIndexTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGIndex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGIndexTextBox.TabIndex = 388
        '
        'LOGDateTextBox
        '
        Me.LOGDateTextBox.Location = New System.Drawing.Point(1031, 217)
        Me.LOGDateTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGDateTextBox.Name = "LOGDateTextBox"
        Me.LOGDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGDate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGDateTextBox.TabIndex = 389
        '
        'LOGTimeTextBox
        '
        Me.LOGTimeTextBox.Location = New System.Drawing.Point(5, 243)
        Me.LOGTimeTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGTimeTextBox.Name = "LOGTimeTextBox"
        Me.LOGTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGTimeTextBox.TabIndex = 390
        '
        'LOGUserNameTextBox
        '
        Me.LOGUserNameTextBox.Location = New System.Drawing.Point(119, 243)
        Me.LOGUserNameTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGUserNameTextBox.Name = "LOGUserNameTextBox"
        Me.LOGUserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGUserName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGUserNameTextBox.TabIndex = 391
        '
        'LOGPCNameTextBox
        '
        Me.LOGPCNameTextBox.Location = New System.Drawing.Point(233, 243)
        Me.LOGPCNameTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGPCNameTextBox.Name = "LOGPCNameTextBox"
        Me.LOGPCNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGPCName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGPCNameTextBox.TabIndex = 392
        '
        'LOGOSTextBox
        '
        Me.LOGOSTextBox.Location = New System.Drawing.Point(347, 243)
        Me.LOGOSTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGOSTextBox.Name = "LOGOSTextBox"
        Me.LOGOSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGOS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGOSTextBox.TabIndex = 393
        '
        'LOGVersionTextBox
        '
        Me.LOGVersionTextBox.Location = New System.Drawing.Point(461, 243)
        Me.LOGVersionTextBox.Size = New System.Drawing.Size(110, 22)
        Me.LOGVersionTextBox.Name = "LOGVersionTextBox"
        Me.LOGVersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LOGUsersBindingSource, "LOGVersion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LOGVersionTextBox.TabIndex = 394
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "AddNew"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "MoveFirst"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "MovePrevious"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "MoveNext"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "MoveLast"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'MenaionBindingNavigatorSaveItem
        '
        Me.MenaionBindingNavigatorSaveItem.Name = "MenaionBindingNavigatorSaveItem"
        Me.MenaionBindingNavigatorSaveItem.Text = "Save"
        '
        'HEAD_FORM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.CalendarPanel)
        Me.Name = "HEAD_FORM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PRINETEC"
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalculatedTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRISAGIONtextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckerBoardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedMenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MvReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkMenaionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedTriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSnReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialSunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSunBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialSaturdayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedSSatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SStReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EothenaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailedDailyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OCTOECHOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfterCrossBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.CalendarPanel.ResumeLayout(False)
        Me.DayPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.SubTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.MenaionBindingNavigator.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LIST_USED_SYMBOLS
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
        Dim CBTrop2Label As System.Windows.Forms.Label
        Dim CBTrop3Label As System.Windows.Forms.Label
        Dim CBTitularLabel As System.Windows.Forms.Label
        Dim CBKondakionLabel As System.Windows.Forms.Label
        Dim CBAntiphonsLabel As System.Windows.Forms.Label
        Dim CBIsodhikonLabel As System.Windows.Forms.Label
        Dim CBTrisagionLabel As System.Windows.Forms.Label
        Dim CBLiturgyLabel As System.Windows.Forms.Label
        Dim CBOrthrosLabel As System.Windows.Forms.Label
        Dim CBEpistleLabel As System.Windows.Forms.Label
        Dim CBGospelLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim CBIdLabel As System.Windows.Forms.Label
        Dim CBMenaionQLabel As System.Windows.Forms.Label
        Dim CBTriodionQLabel As System.Windows.Forms.Label
        Dim CBAfterCrossQLabel As System.Windows.Forms.Label
        Dim CBDayQLabel As System.Windows.Forms.Label
        Dim CBTrop1Label As System.Windows.Forms.Label
        Dim CBTrop2Label1 As System.Windows.Forms.Label
        Dim CBTrop3Label1 As System.Windows.Forms.Label
        Dim CBTitularLabel1 As System.Windows.Forms.Label
        Dim CBKondakionLabel1 As System.Windows.Forms.Label
        Dim CBAntiphonsLabel1 As System.Windows.Forms.Label
        Dim CBIsodhikonLabel1 As System.Windows.Forms.Label
        Dim CBTrisagionLabel1 As System.Windows.Forms.Label
        Dim CBHirmosLabel As System.Windows.Forms.Label
        Dim CBKinonikonLabel As System.Windows.Forms.Label
        Dim CBPostComLabel As System.Windows.Forms.Label
        Dim CBApolysisLabel As System.Windows.Forms.Label
        Dim CBSpecialLabel As System.Windows.Forms.Label
        Dim CBLiturgyLabel1 As System.Windows.Forms.Label
        Dim CBGMALabel As System.Windows.Forms.Label
        Dim CBOrthrosLabel1 As System.Windows.Forms.Label
        Dim CBEpistleLabel1 As System.Windows.Forms.Label
        Dim CBGospelLabel1 As System.Windows.Forms.Label
        Dim CBEmpty1Label As System.Windows.Forms.Label
        Dim CBEmpty2Label As System.Windows.Forms.Label
        Dim CBEmpty3Label As System.Windows.Forms.Label
        Dim CBEmpty4Label As System.Windows.Forms.Label
        Dim CBEmpty5Label As System.Windows.Forms.Label
        Dim CBEmpty6Label As System.Windows.Forms.Label
        Dim CBEmpty7Label As System.Windows.Forms.Label
        Dim CBEmpty8Label As System.Windows.Forms.Label
        Dim CBEmpty9Label As System.Windows.Forms.Label
        Dim CBEmpty10Label As System.Windows.Forms.Label
        Dim CBEmpty11Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LIST_USED_SYMBOLS))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Antiphons = New System.Windows.Forms.ListBox()
        Me.Liturgy = New System.Windows.Forms.ListBox()
        Me.Trop1 = New System.Windows.Forms.ListBox()
        Me.Trop2 = New System.Windows.Forms.ListBox()
        Me.Trop3 = New System.Windows.Forms.ListBox()
        Me.Kondakion = New System.Windows.Forms.ListBox()
        Me.Gospel = New System.Windows.Forms.ListBox()
        Me.Epistle = New System.Windows.Forms.ListBox()
        Me.Orthros = New System.Windows.Forms.ListBox()
        Me.Trisagion = New System.Windows.Forms.ListBox()
        Me.Isodhikon = New System.Windows.Forms.ListBox()
        Me.Titular = New System.Windows.Forms.ListBox()
        Me.VPReadings = New System.Windows.Forms.ListBox()
        Me.AliGospel = New System.Windows.Forms.ListBox()
        Me.AliEpistle = New System.Windows.Forms.ListBox()
        Me.Apolysis = New System.Windows.Forms.ListBox()
        Me.Special = New System.Windows.Forms.ListBox()
        Me.PCommunion = New System.Windows.Forms.ListBox()
        Me.Kinonikon = New System.Windows.Forms.ListBox()
        Me.Hirmos = New System.Windows.Forms.ListBox()
        Me.Typiconc_QualeNorDataSet = New PrineTec.typiconc_QualeNorDataSet()
        Me.CheckerBoardBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckerBoardTableAdapter = New PrineTec.typiconc_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter()
        Me.CBIdTextBox1 = New System.Windows.Forms.TextBox()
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
        Me.CBGMATextBox1 = New System.Windows.Forms.TextBox()
        Me.CBOrthrosTextBox = New System.Windows.Forms.TextBox()
        Me.CBEpistleTextBox = New System.Windows.Forms.TextBox()
        Me.CBGospelTextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty1TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty2TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty3TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty4TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty5TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty6TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty7TextBox1 = New System.Windows.Forms.TextBox()
        Me.CBEmpty8TextBox1 = New System.Windows.Forms.TextBox()
        Me.CBEmpty9TextBox1 = New System.Windows.Forms.TextBox()
        Me.CBEmpty10TextBox = New System.Windows.Forms.TextBox()
        Me.CBEmpty11TextBox = New System.Windows.Forms.TextBox()
        CBTrop2Label = New System.Windows.Forms.Label()
        CBTrop3Label = New System.Windows.Forms.Label()
        CBTitularLabel = New System.Windows.Forms.Label()
        CBKondakionLabel = New System.Windows.Forms.Label()
        CBAntiphonsLabel = New System.Windows.Forms.Label()
        CBIsodhikonLabel = New System.Windows.Forms.Label()
        CBTrisagionLabel = New System.Windows.Forms.Label()
        CBLiturgyLabel = New System.Windows.Forms.Label()
        CBOrthrosLabel = New System.Windows.Forms.Label()
        CBEpistleLabel = New System.Windows.Forms.Label()
        CBGospelLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        CBIdLabel = New System.Windows.Forms.Label()
        CBMenaionQLabel = New System.Windows.Forms.Label()
        CBTriodionQLabel = New System.Windows.Forms.Label()
        CBAfterCrossQLabel = New System.Windows.Forms.Label()
        CBDayQLabel = New System.Windows.Forms.Label()
        CBTrop1Label = New System.Windows.Forms.Label()
        CBTrop2Label1 = New System.Windows.Forms.Label()
        CBTrop3Label1 = New System.Windows.Forms.Label()
        CBTitularLabel1 = New System.Windows.Forms.Label()
        CBKondakionLabel1 = New System.Windows.Forms.Label()
        CBAntiphonsLabel1 = New System.Windows.Forms.Label()
        CBIsodhikonLabel1 = New System.Windows.Forms.Label()
        CBTrisagionLabel1 = New System.Windows.Forms.Label()
        CBHirmosLabel = New System.Windows.Forms.Label()
        CBKinonikonLabel = New System.Windows.Forms.Label()
        CBPostComLabel = New System.Windows.Forms.Label()
        CBApolysisLabel = New System.Windows.Forms.Label()
        CBSpecialLabel = New System.Windows.Forms.Label()
        CBLiturgyLabel1 = New System.Windows.Forms.Label()
        CBGMALabel = New System.Windows.Forms.Label()
        CBOrthrosLabel1 = New System.Windows.Forms.Label()
        CBEpistleLabel1 = New System.Windows.Forms.Label()
        CBGospelLabel1 = New System.Windows.Forms.Label()
        CBEmpty1Label = New System.Windows.Forms.Label()
        CBEmpty2Label = New System.Windows.Forms.Label()
        CBEmpty3Label = New System.Windows.Forms.Label()
        CBEmpty4Label = New System.Windows.Forms.Label()
        CBEmpty5Label = New System.Windows.Forms.Label()
        CBEmpty6Label = New System.Windows.Forms.Label()
        CBEmpty7Label = New System.Windows.Forms.Label()
        CBEmpty8Label = New System.Windows.Forms.Label()
        CBEmpty9Label = New System.Windows.Forms.Label()
        CBEmpty10Label = New System.Windows.Forms.Label()
        CBEmpty11Label = New System.Windows.Forms.Label()
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckerBoardBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CBTrop2Label
        '
        CBTrop2Label.AutoSize = True
        CBTrop2Label.Location = New System.Drawing.Point(586, 13)
        CBTrop2Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrop2Label.Name = "CBTrop2Label"
        CBTrop2Label.Size = New System.Drawing.Size(38, 17)
        CBTrop2Label.TabIndex = 328
        CBTrop2Label.Text = "Tro2"
        '
        'CBTrop3Label
        '
        CBTrop3Label.AutoSize = True
        CBTrop3Label.Location = New System.Drawing.Point(632, 13)
        CBTrop3Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrop3Label.Name = "CBTrop3Label"
        CBTrop3Label.Size = New System.Drawing.Size(38, 17)
        CBTrop3Label.TabIndex = 330
        CBTrop3Label.Text = "Tro3"
        '
        'CBTitularLabel
        '
        CBTitularLabel.AutoSize = True
        CBTitularLabel.Location = New System.Drawing.Point(685, 13)
        CBTitularLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTitularLabel.Name = "CBTitularLabel"
        CBTitularLabel.Size = New System.Drawing.Size(24, 17)
        CBTitularLabel.TabIndex = 332
        CBTitularLabel.Text = "Tit"
        '
        'CBKondakionLabel
        '
        CBKondakionLabel.AutoSize = True
        CBKondakionLabel.Location = New System.Drawing.Point(727, 13)
        CBKondakionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBKondakionLabel.Name = "CBKondakionLabel"
        CBKondakionLabel.Size = New System.Drawing.Size(33, 17)
        CBKondakionLabel.TabIndex = 334
        CBKondakionLabel.Text = "Kon"
        '
        'CBAntiphonsLabel
        '
        CBAntiphonsLabel.AutoSize = True
        CBAntiphonsLabel.Location = New System.Drawing.Point(451, 13)
        CBAntiphonsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBAntiphonsLabel.Name = "CBAntiphonsLabel"
        CBAntiphonsLabel.Size = New System.Drawing.Size(32, 17)
        CBAntiphonsLabel.TabIndex = 336
        CBAntiphonsLabel.Text = "Anti"
        '
        'CBIsodhikonLabel
        '
        CBIsodhikonLabel.AutoSize = True
        CBIsodhikonLabel.Location = New System.Drawing.Point(500, 13)
        CBIsodhikonLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBIsodhikonLabel.Name = "CBIsodhikonLabel"
        CBIsodhikonLabel.Size = New System.Drawing.Size(26, 17)
        CBIsodhikonLabel.TabIndex = 338
        CBIsodhikonLabel.Text = "Iso"
        '
        'CBTrisagionLabel
        '
        CBTrisagionLabel.AutoSize = True
        CBTrisagionLabel.Location = New System.Drawing.Point(773, 13)
        CBTrisagionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBTrisagionLabel.Name = "CBTrisagionLabel"
        CBTrisagionLabel.Size = New System.Drawing.Size(32, 17)
        CBTrisagionLabel.TabIndex = 340
        CBTrisagionLabel.Text = "Tris"
        '
        'CBLiturgyLabel
        '
        CBLiturgyLabel.AutoSize = True
        CBLiturgyLabel.Location = New System.Drawing.Point(410, 13)
        CBLiturgyLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBLiturgyLabel.Name = "CBLiturgyLabel"
        CBLiturgyLabel.Size = New System.Drawing.Size(23, 17)
        CBLiturgyLabel.TabIndex = 352
        CBLiturgyLabel.Text = "Lit"
        '
        'CBOrthrosLabel
        '
        CBOrthrosLabel.AutoSize = True
        CBOrthrosLabel.Location = New System.Drawing.Point(347, 13)
        CBOrthrosLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBOrthrosLabel.Name = "CBOrthrosLabel"
        CBOrthrosLabel.Size = New System.Drawing.Size(56, 17)
        CBOrthrosLabel.TabIndex = 354
        CBOrthrosLabel.Text = "Orthros"
        '
        'CBEpistleLabel
        '
        CBEpistleLabel.AutoSize = True
        CBEpistleLabel.Location = New System.Drawing.Point(818, 13)
        CBEpistleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBEpistleLabel.Name = "CBEpistleLabel"
        CBEpistleLabel.Size = New System.Drawing.Size(35, 17)
        CBEpistleLabel.TabIndex = 356
        CBEpistleLabel.Text = "Epis"
        '
        'CBGospelLabel
        '
        CBGospelLabel.AutoSize = True
        CBGospelLabel.Location = New System.Drawing.Point(860, 13)
        CBGospelLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CBGospelLabel.Name = "CBGospelLabel"
        CBGospelLabel.Size = New System.Drawing.Size(42, 17)
        CBGospelLabel.TabIndex = 358
        CBGospelLabel.Text = "Gosp"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(540, 13)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(38, 17)
        Label1.TabIndex = 485
        Label1.Text = "Tro1"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(910, 13)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(37, 17)
        Label2.TabIndex = 503
        Label2.Text = "Hirm"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(956, 13)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(36, 17)
        Label3.TabIndex = 492
        Label3.Text = "Kino"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(995, 13)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(50, 17)
        Label4.TabIndex = 493
        Label4.Text = "P-Com"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(1050, 13)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(33, 17)
        Label5.TabIndex = 494
        Label5.Text = "Apo"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(1092, 13)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(40, 17)
        Label6.TabIndex = 495
        Label6.Text = "Spec"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(1136, 13)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(44, 17)
        Label7.TabIndex = 496
        Label7.Text = "AEpis"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(1179, 13)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(51, 17)
        Label8.TabIndex = 497
        Label8.Text = "AGosp"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(1235, 13)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(30, 17)
        Label9.TabIndex = 498
        Label9.Text = "V/P"
        '
        'CBIdLabel
        '
        CBIdLabel.AutoSize = True
        CBIdLabel.Location = New System.Drawing.Point(121, 56)
        CBIdLabel.Name = "CBIdLabel"
        CBIdLabel.Size = New System.Drawing.Size(41, 17)
        CBIdLabel.TabIndex = 508
        CBIdLabel.Text = "CBId:"
        '
        'CBMenaionQLabel
        '
        CBMenaionQLabel.AutoSize = True
        CBMenaionQLabel.Location = New System.Drawing.Point(63, 78)
        CBMenaionQLabel.Name = "CBMenaionQLabel"
        CBMenaionQLabel.Size = New System.Drawing.Size(99, 17)
        CBMenaionQLabel.TabIndex = 510
        CBMenaionQLabel.Text = "CBMenaion Q:"
        '
        'CBTriodionQLabel
        '
        CBTriodionQLabel.AutoSize = True
        CBTriodionQLabel.Location = New System.Drawing.Point(65, 101)
        CBTriodionQLabel.Name = "CBTriodionQLabel"
        CBTriodionQLabel.Size = New System.Drawing.Size(97, 17)
        CBTriodionQLabel.TabIndex = 512
        CBTriodionQLabel.Text = "CBTriodion Q:"
        '
        'CBAfterCrossQLabel
        '
        CBAfterCrossQLabel.AutoSize = True
        CBAfterCrossQLabel.Location = New System.Drawing.Point(47, 124)
        CBAfterCrossQLabel.Name = "CBAfterCrossQLabel"
        CBAfterCrossQLabel.Size = New System.Drawing.Size(115, 17)
        CBAfterCrossQLabel.TabIndex = 514
        CBAfterCrossQLabel.Text = "CBAfter Cross Q:"
        '
        'CBDayQLabel
        '
        CBDayQLabel.AutoSize = True
        CBDayQLabel.Location = New System.Drawing.Point(92, 147)
        CBDayQLabel.Name = "CBDayQLabel"
        CBDayQLabel.Size = New System.Drawing.Size(70, 17)
        CBDayQLabel.TabIndex = 516
        CBDayQLabel.Text = "CBDay Q:"
        '
        'CBTrop1Label
        '
        CBTrop1Label.AutoSize = True
        CBTrop1Label.Location = New System.Drawing.Point(94, 345)
        CBTrop1Label.Name = "CBTrop1Label"
        CBTrop1Label.Size = New System.Drawing.Size(68, 17)
        CBTrop1Label.TabIndex = 518
        CBTrop1Label.Text = "CBTrop1:"
        '
        'CBTrop2Label1
        '
        CBTrop2Label1.AutoSize = True
        CBTrop2Label1.Location = New System.Drawing.Point(94, 368)
        CBTrop2Label1.Name = "CBTrop2Label1"
        CBTrop2Label1.Size = New System.Drawing.Size(68, 17)
        CBTrop2Label1.TabIndex = 520
        CBTrop2Label1.Text = "CBTrop2:"
        '
        'CBTrop3Label1
        '
        CBTrop3Label1.AutoSize = True
        CBTrop3Label1.Location = New System.Drawing.Point(94, 391)
        CBTrop3Label1.Name = "CBTrop3Label1"
        CBTrop3Label1.Size = New System.Drawing.Size(68, 17)
        CBTrop3Label1.TabIndex = 522
        CBTrop3Label1.Text = "CBTrop3:"
        '
        'CBTitularLabel1
        '
        CBTitularLabel1.AutoSize = True
        CBTitularLabel1.Location = New System.Drawing.Point(92, 414)
        CBTitularLabel1.Name = "CBTitularLabel1"
        CBTitularLabel1.Size = New System.Drawing.Size(70, 17)
        CBTitularLabel1.TabIndex = 524
        CBTitularLabel1.Text = "CBTitular:"
        '
        'CBKondakionLabel1
        '
        CBKondakionLabel1.AutoSize = True
        CBKondakionLabel1.Location = New System.Drawing.Point(65, 437)
        CBKondakionLabel1.Name = "CBKondakionLabel1"
        CBKondakionLabel1.Size = New System.Drawing.Size(97, 17)
        CBKondakionLabel1.TabIndex = 526
        CBKondakionLabel1.Text = "CBKondakion:"
        '
        'CBAntiphonsLabel1
        '
        CBAntiphonsLabel1.AutoSize = True
        CBAntiphonsLabel1.Location = New System.Drawing.Point(69, 293)
        CBAntiphonsLabel1.Name = "CBAntiphonsLabel1"
        CBAntiphonsLabel1.Size = New System.Drawing.Size(93, 17)
        CBAntiphonsLabel1.TabIndex = 528
        CBAntiphonsLabel1.Text = "CBAntiphons:"
        '
        'CBIsodhikonLabel1
        '
        CBIsodhikonLabel1.AutoSize = True
        CBIsodhikonLabel1.Location = New System.Drawing.Point(72, 316)
        CBIsodhikonLabel1.Name = "CBIsodhikonLabel1"
        CBIsodhikonLabel1.Size = New System.Drawing.Size(90, 17)
        CBIsodhikonLabel1.TabIndex = 530
        CBIsodhikonLabel1.Text = "CBIsodhikon:"
        '
        'CBTrisagionLabel1
        '
        CBTrisagionLabel1.AutoSize = True
        CBTrisagionLabel1.Location = New System.Drawing.Point(73, 466)
        CBTrisagionLabel1.Name = "CBTrisagionLabel1"
        CBTrisagionLabel1.Size = New System.Drawing.Size(89, 17)
        CBTrisagionLabel1.TabIndex = 532
        CBTrisagionLabel1.Text = "CBTrisagion:"
        '
        'CBHirmosLabel
        '
        CBHirmosLabel.AutoSize = True
        CBHirmosLabel.Location = New System.Drawing.Point(88, 549)
        CBHirmosLabel.Name = "CBHirmosLabel"
        CBHirmosLabel.Size = New System.Drawing.Size(74, 17)
        CBHirmosLabel.TabIndex = 534
        CBHirmosLabel.Text = "CBHirmos:"
        '
        'CBKinonikonLabel
        '
        CBKinonikonLabel.AutoSize = True
        CBKinonikonLabel.Location = New System.Drawing.Point(70, 572)
        CBKinonikonLabel.Name = "CBKinonikonLabel"
        CBKinonikonLabel.Size = New System.Drawing.Size(92, 17)
        CBKinonikonLabel.TabIndex = 536
        CBKinonikonLabel.Text = "CBKinonikon:"
        '
        'CBPostComLabel
        '
        CBPostComLabel.AutoSize = True
        CBPostComLabel.Location = New System.Drawing.Point(72, 595)
        CBPostComLabel.Name = "CBPostComLabel"
        CBPostComLabel.Size = New System.Drawing.Size(90, 17)
        CBPostComLabel.TabIndex = 538
        CBPostComLabel.Text = "CBPost Com:"
        '
        'CBApolysisLabel
        '
        CBApolysisLabel.AutoSize = True
        CBApolysisLabel.Location = New System.Drawing.Point(80, 618)
        CBApolysisLabel.Name = "CBApolysisLabel"
        CBApolysisLabel.Size = New System.Drawing.Size(82, 17)
        CBApolysisLabel.TabIndex = 540
        CBApolysisLabel.Text = "CBApolysis:"
        '
        'CBSpecialLabel
        '
        CBSpecialLabel.AutoSize = True
        CBSpecialLabel.Location = New System.Drawing.Point(86, 647)
        CBSpecialLabel.Name = "CBSpecialLabel"
        CBSpecialLabel.Size = New System.Drawing.Size(76, 17)
        CBSpecialLabel.TabIndex = 542
        CBSpecialLabel.Text = "CBSpecial:"
        '
        'CBLiturgyLabel1
        '
        CBLiturgyLabel1.AutoSize = True
        CBLiturgyLabel1.Location = New System.Drawing.Point(89, 261)
        CBLiturgyLabel1.Name = "CBLiturgyLabel1"
        CBLiturgyLabel1.Size = New System.Drawing.Size(73, 17)
        CBLiturgyLabel1.TabIndex = 544
        CBLiturgyLabel1.Text = "CBLiturgy:"
        '
        'CBGMALabel
        '
        CBGMALabel.AutoSize = True
        CBGMALabel.Location = New System.Drawing.Point(698, 429)
        CBGMALabel.Name = "CBGMALabel"
        CBGMALabel.Size = New System.Drawing.Size(61, 17)
        CBGMALabel.TabIndex = 546
        CBGMALabel.Text = "CBGMA:"
        '
        'CBOrthrosLabel1
        '
        CBOrthrosLabel1.AutoSize = True
        CBOrthrosLabel1.Location = New System.Drawing.Point(84, 229)
        CBOrthrosLabel1.Name = "CBOrthrosLabel1"
        CBOrthrosLabel1.Size = New System.Drawing.Size(78, 17)
        CBOrthrosLabel1.TabIndex = 548
        CBOrthrosLabel1.Text = "CBOrthros:"
        '
        'CBEpistleLabel1
        '
        CBEpistleLabel1.AutoSize = True
        CBEpistleLabel1.Location = New System.Drawing.Point(90, 496)
        CBEpistleLabel1.Name = "CBEpistleLabel1"
        CBEpistleLabel1.Size = New System.Drawing.Size(72, 17)
        CBEpistleLabel1.TabIndex = 550
        CBEpistleLabel1.Text = "CBEpistle:"
        '
        'CBGospelLabel1
        '
        CBGospelLabel1.AutoSize = True
        CBGospelLabel1.Location = New System.Drawing.Point(87, 519)
        CBGospelLabel1.Name = "CBGospelLabel1"
        CBGospelLabel1.Size = New System.Drawing.Size(75, 17)
        CBGospelLabel1.TabIndex = 552
        CBGospelLabel1.Text = "CBGospel:"
        '
        'CBEmpty1Label
        '
        CBEmpty1Label.AutoSize = True
        CBEmpty1Label.Location = New System.Drawing.Point(347, 532)
        CBEmpty1Label.Name = "CBEmpty1Label"
        CBEmpty1Label.Size = New System.Drawing.Size(116, 17)
        CBEmpty1Label.TabIndex = 554
        CBEmpty1Label.Text = "E-ALI-CBEmpty1:"
        '
        'CBEmpty2Label
        '
        CBEmpty2Label.AutoSize = True
        CBEmpty2Label.Location = New System.Drawing.Point(345, 555)
        CBEmpty2Label.Name = "CBEmpty2Label"
        CBEmpty2Label.Size = New System.Drawing.Size(118, 17)
        CBEmpty2Label.TabIndex = 556
        CBEmpty2Label.Text = "G-ALI-CBEmpty2:"
        '
        'CBEmpty3Label
        '
        CBEmpty3Label.AutoSize = True
        CBEmpty3Label.Location = New System.Drawing.Point(347, 578)
        CBEmpty3Label.Name = "CBEmpty3Label"
        CBEmpty3Label.Size = New System.Drawing.Size(116, 17)
        CBEmpty3Label.TabIndex = 558
        CBEmpty3Label.Text = "V-EG-CBEmpty3:"
        '
        'CBEmpty4Label
        '
        CBEmpty4Label.AutoSize = True
        CBEmpty4Label.Location = New System.Drawing.Point(340, 453)
        CBEmpty4Label.Name = "CBEmpty4Label"
        CBEmpty4Label.Size = New System.Drawing.Size(123, 17)
        CBEmpty4Label.TabIndex = 560
        CBEmpty4Label.Text = "Color - CBEmpty4:"
        '
        'CBEmpty5Label
        '
        CBEmpty5Label.AutoSize = True
        CBEmpty5Label.Location = New System.Drawing.Point(332, 400)
        CBEmpty5Label.Name = "CBEmpty5Label"
        CBEmpty5Label.Size = New System.Drawing.Size(131, 17)
        CBEmpty5Label.TabIndex = 562
        CBEmpty5Label.Text = "Middle - CBEmpty5:"
        '
        'CBEmpty6Label
        '
        CBEmpty6Label.AutoSize = True
        CBEmpty6Label.Location = New System.Drawing.Point(329, 423)
        CBEmpty6Label.Name = "CBEmpty6Label"
        CBEmpty6Label.Size = New System.Drawing.Size(134, 17)
        CBEmpty6Label.TabIndex = 564
        CBEmpty6Label.Text = "Bottom - CBEmpty6:"
        '
        'CBEmpty7Label
        '
        CBEmpty7Label.AutoSize = True
        CBEmpty7Label.Location = New System.Drawing.Point(682, 483)
        CBEmpty7Label.Name = "CBEmpty7Label"
        CBEmpty7Label.Size = New System.Drawing.Size(77, 17)
        CBEmpty7Label.TabIndex = 566
        CBEmpty7Label.Text = "CBEmpty7:"
        '
        'CBEmpty8Label
        '
        CBEmpty8Label.AutoSize = True
        CBEmpty8Label.Location = New System.Drawing.Point(682, 506)
        CBEmpty8Label.Name = "CBEmpty8Label"
        CBEmpty8Label.Size = New System.Drawing.Size(77, 17)
        CBEmpty8Label.TabIndex = 568
        CBEmpty8Label.Text = "CBEmpty8:"
        '
        'CBEmpty9Label
        '
        CBEmpty9Label.AutoSize = True
        CBEmpty9Label.Location = New System.Drawing.Point(682, 529)
        CBEmpty9Label.Name = "CBEmpty9Label"
        CBEmpty9Label.Size = New System.Drawing.Size(77, 17)
        CBEmpty9Label.TabIndex = 570
        CBEmpty9Label.Text = "CBEmpty9:"
        '
        'CBEmpty10Label
        '
        CBEmpty10Label.AutoSize = True
        CBEmpty10Label.Location = New System.Drawing.Point(24, 199)
        CBEmpty10Label.Name = "CBEmpty10Label"
        CBEmpty10Label.Size = New System.Drawing.Size(138, 17)
        CBEmpty10Label.TabIndex = 572
        CBEmpty10Label.Text = "T-Class-CBEmpty10:"
        '
        'CBEmpty11Label
        '
        CBEmpty11Label.AutoSize = True
        CBEmpty11Label.Location = New System.Drawing.Point(18, 176)
        CBEmpty11Label.Name = "CBEmpty11Label"
        CBEmpty11Label.Size = New System.Drawing.Size(144, 17)
        CBEmpty11Label.TabIndex = 574
        CBEmpty11Label.Text = "M-Class- CBEmpty11:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1143, 373)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 70)
        Me.Button1.TabIndex = 478
        Me.Button1.Text = "LIST SYMBOLS"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Antiphons
        '
        Me.Antiphons.FormattingEnabled = True
        Me.Antiphons.ItemHeight = 16
        Me.Antiphons.Location = New System.Drawing.Point(452, 38)
        Me.Antiphons.Name = "Antiphons"
        Me.Antiphons.Size = New System.Drawing.Size(30, 308)
        Me.Antiphons.Sorted = True
        Me.Antiphons.TabIndex = 479
        '
        'Liturgy
        '
        Me.Liturgy.FormattingEnabled = True
        Me.Liturgy.ItemHeight = 16
        Me.Liturgy.Location = New System.Drawing.Point(406, 38)
        Me.Liturgy.Name = "Liturgy"
        Me.Liturgy.Size = New System.Drawing.Size(30, 308)
        Me.Liturgy.Sorted = True
        Me.Liturgy.TabIndex = 480
        '
        'Trop1
        '
        Me.Trop1.FormattingEnabled = True
        Me.Trop1.ItemHeight = 16
        Me.Trop1.Location = New System.Drawing.Point(544, 38)
        Me.Trop1.Name = "Trop1"
        Me.Trop1.Size = New System.Drawing.Size(30, 308)
        Me.Trop1.Sorted = True
        Me.Trop1.TabIndex = 481
        '
        'Trop2
        '
        Me.Trop2.FormattingEnabled = True
        Me.Trop2.ItemHeight = 16
        Me.Trop2.Location = New System.Drawing.Point(590, 38)
        Me.Trop2.Name = "Trop2"
        Me.Trop2.Size = New System.Drawing.Size(30, 308)
        Me.Trop2.TabIndex = 482
        '
        'Trop3
        '
        Me.Trop3.FormattingEnabled = True
        Me.Trop3.ItemHeight = 16
        Me.Trop3.Location = New System.Drawing.Point(636, 38)
        Me.Trop3.Name = "Trop3"
        Me.Trop3.Size = New System.Drawing.Size(30, 308)
        Me.Trop3.TabIndex = 483
        '
        'Kondakion
        '
        Me.Kondakion.FormattingEnabled = True
        Me.Kondakion.ItemHeight = 16
        Me.Kondakion.Location = New System.Drawing.Point(728, 38)
        Me.Kondakion.Name = "Kondakion"
        Me.Kondakion.Size = New System.Drawing.Size(30, 308)
        Me.Kondakion.TabIndex = 484
        '
        'Gospel
        '
        Me.Gospel.FormattingEnabled = True
        Me.Gospel.ItemHeight = 16
        Me.Gospel.Location = New System.Drawing.Point(866, 38)
        Me.Gospel.Name = "Gospel"
        Me.Gospel.Size = New System.Drawing.Size(30, 308)
        Me.Gospel.TabIndex = 491
        '
        'Epistle
        '
        Me.Epistle.FormattingEnabled = True
        Me.Epistle.ItemHeight = 16
        Me.Epistle.Location = New System.Drawing.Point(820, 38)
        Me.Epistle.Name = "Epistle"
        Me.Epistle.Size = New System.Drawing.Size(30, 308)
        Me.Epistle.TabIndex = 490
        '
        'Orthros
        '
        Me.Orthros.FormattingEnabled = True
        Me.Orthros.ItemHeight = 16
        Me.Orthros.Location = New System.Drawing.Point(360, 38)
        Me.Orthros.Name = "Orthros"
        Me.Orthros.Size = New System.Drawing.Size(30, 308)
        Me.Orthros.TabIndex = 489
        '
        'Trisagion
        '
        Me.Trisagion.FormattingEnabled = True
        Me.Trisagion.ItemHeight = 16
        Me.Trisagion.Location = New System.Drawing.Point(774, 38)
        Me.Trisagion.Name = "Trisagion"
        Me.Trisagion.Size = New System.Drawing.Size(30, 308)
        Me.Trisagion.Sorted = True
        Me.Trisagion.TabIndex = 488
        '
        'Isodhikon
        '
        Me.Isodhikon.FormattingEnabled = True
        Me.Isodhikon.ItemHeight = 16
        Me.Isodhikon.Location = New System.Drawing.Point(498, 38)
        Me.Isodhikon.Name = "Isodhikon"
        Me.Isodhikon.Size = New System.Drawing.Size(30, 308)
        Me.Isodhikon.Sorted = True
        Me.Isodhikon.TabIndex = 487
        '
        'Titular
        '
        Me.Titular.FormattingEnabled = True
        Me.Titular.ItemHeight = 16
        Me.Titular.Location = New System.Drawing.Point(682, 38)
        Me.Titular.Name = "Titular"
        Me.Titular.Size = New System.Drawing.Size(30, 308)
        Me.Titular.Sorted = True
        Me.Titular.TabIndex = 486
        '
        'VPReadings
        '
        Me.VPReadings.FormattingEnabled = True
        Me.VPReadings.ItemHeight = 16
        Me.VPReadings.Location = New System.Drawing.Point(1235, 38)
        Me.VPReadings.Name = "VPReadings"
        Me.VPReadings.Size = New System.Drawing.Size(30, 308)
        Me.VPReadings.TabIndex = 507
        '
        'AliGospel
        '
        Me.AliGospel.FormattingEnabled = True
        Me.AliGospel.ItemHeight = 16
        Me.AliGospel.Location = New System.Drawing.Point(1189, 38)
        Me.AliGospel.Name = "AliGospel"
        Me.AliGospel.Size = New System.Drawing.Size(30, 308)
        Me.AliGospel.TabIndex = 506
        '
        'AliEpistle
        '
        Me.AliEpistle.FormattingEnabled = True
        Me.AliEpistle.ItemHeight = 16
        Me.AliEpistle.Location = New System.Drawing.Point(1143, 38)
        Me.AliEpistle.Name = "AliEpistle"
        Me.AliEpistle.Size = New System.Drawing.Size(30, 308)
        Me.AliEpistle.Sorted = True
        Me.AliEpistle.TabIndex = 505
        '
        'Apolysis
        '
        Me.Apolysis.FormattingEnabled = True
        Me.Apolysis.ItemHeight = 16
        Me.Apolysis.Location = New System.Drawing.Point(1051, 38)
        Me.Apolysis.Name = "Apolysis"
        Me.Apolysis.Size = New System.Drawing.Size(30, 308)
        Me.Apolysis.Sorted = True
        Me.Apolysis.TabIndex = 504
        '
        'Special
        '
        Me.Special.FormattingEnabled = True
        Me.Special.ItemHeight = 16
        Me.Special.Location = New System.Drawing.Point(1097, 38)
        Me.Special.Name = "Special"
        Me.Special.Size = New System.Drawing.Size(30, 308)
        Me.Special.TabIndex = 502
        '
        'PCommunion
        '
        Me.PCommunion.FormattingEnabled = True
        Me.PCommunion.ItemHeight = 16
        Me.PCommunion.Location = New System.Drawing.Point(1005, 38)
        Me.PCommunion.Name = "PCommunion"
        Me.PCommunion.Size = New System.Drawing.Size(30, 308)
        Me.PCommunion.TabIndex = 501
        '
        'Kinonikon
        '
        Me.Kinonikon.FormattingEnabled = True
        Me.Kinonikon.ItemHeight = 16
        Me.Kinonikon.Location = New System.Drawing.Point(959, 38)
        Me.Kinonikon.Name = "Kinonikon"
        Me.Kinonikon.Size = New System.Drawing.Size(30, 308)
        Me.Kinonikon.TabIndex = 500
        '
        'Hirmos
        '
        Me.Hirmos.FormattingEnabled = True
        Me.Hirmos.ItemHeight = 16
        Me.Hirmos.Location = New System.Drawing.Point(913, 38)
        Me.Hirmos.Name = "Hirmos"
        Me.Hirmos.Size = New System.Drawing.Size(30, 308)
        Me.Hirmos.Sorted = True
        Me.Hirmos.TabIndex = 499
        '
        'Typiconc_QualeNorDataSet
        '
        Me.Typiconc_QualeNorDataSet.DataSetName = "typiconc_QualeNorDataSet"
        Me.Typiconc_QualeNorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckerBoardBindingSource1
        '
        Me.CheckerBoardBindingSource1.DataMember = "CheckerBoard"
        Me.CheckerBoardBindingSource1.DataSource = Me.Typiconc_QualeNorDataSet
        '
        'CheckerBoardTableAdapter
        '
        Me.CheckerBoardTableAdapter.ClearBeforeFill = True
        '
        'CBIdTextBox1
        '
        Me.CBIdTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBIdTextBox1.Location = New System.Drawing.Point(171, 53)
        Me.CBIdTextBox1.Name = "CBIdTextBox1"
        Me.CBIdTextBox1.Size = New System.Drawing.Size(100, 23)
        Me.CBIdTextBox1.TabIndex = 610
        '
        'CBMenaionQTextBox
        '
        Me.CBMenaionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBMenaionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBMenaionQTextBox.Location = New System.Drawing.Point(171, 76)
        Me.CBMenaionQTextBox.Name = "CBMenaionQTextBox"
        Me.CBMenaionQTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBMenaionQTextBox.TabIndex = 612
        '
        'CBTriodionQTextBox
        '
        Me.CBTriodionQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTriodionQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTriodionQTextBox.Location = New System.Drawing.Point(171, 99)
        Me.CBTriodionQTextBox.Name = "CBTriodionQTextBox"
        Me.CBTriodionQTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBTriodionQTextBox.TabIndex = 614
        '
        'CBAfterCrossQTextBox
        '
        Me.CBAfterCrossQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBAfterCrossQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBAfterCrossQTextBox.Location = New System.Drawing.Point(171, 122)
        Me.CBAfterCrossQTextBox.Name = "CBAfterCrossQTextBox"
        Me.CBAfterCrossQTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBAfterCrossQTextBox.TabIndex = 616
        '
        'CBDayQTextBox
        '
        Me.CBDayQTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBDayQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBDayQTextBox.Location = New System.Drawing.Point(171, 145)
        Me.CBDayQTextBox.Name = "CBDayQTextBox"
        Me.CBDayQTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBDayQTextBox.TabIndex = 618
        '
        'CBTrop1TextBox
        '
        Me.CBTrop1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrop1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrop1TextBox.Location = New System.Drawing.Point(171, 342)
        Me.CBTrop1TextBox.Name = "CBTrop1TextBox"
        Me.CBTrop1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBTrop1TextBox.TabIndex = 620
        '
        'CBTrop2TextBox
        '
        Me.CBTrop2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrop2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrop2TextBox.Location = New System.Drawing.Point(171, 365)
        Me.CBTrop2TextBox.Name = "CBTrop2TextBox"
        Me.CBTrop2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBTrop2TextBox.TabIndex = 622
        '
        'CBTrop3TextBox
        '
        Me.CBTrop3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrop3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrop3TextBox.Location = New System.Drawing.Point(171, 388)
        Me.CBTrop3TextBox.Name = "CBTrop3TextBox"
        Me.CBTrop3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBTrop3TextBox.TabIndex = 624
        '
        'CBTitularTextBox
        '
        Me.CBTitularTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTitular", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTitularTextBox.Location = New System.Drawing.Point(171, 411)
        Me.CBTitularTextBox.Name = "CBTitularTextBox"
        Me.CBTitularTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBTitularTextBox.TabIndex = 626
        '
        'CBKondakionTextBox
        '
        Me.CBKondakionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBKondakion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBKondakionTextBox.Location = New System.Drawing.Point(171, 434)
        Me.CBKondakionTextBox.Name = "CBKondakionTextBox"
        Me.CBKondakionTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBKondakionTextBox.TabIndex = 628
        '
        'CBAntiphonsTextBox
        '
        Me.CBAntiphonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBAntiphons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBAntiphonsTextBox.Location = New System.Drawing.Point(171, 290)
        Me.CBAntiphonsTextBox.Name = "CBAntiphonsTextBox"
        Me.CBAntiphonsTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBAntiphonsTextBox.TabIndex = 630
        '
        'CBIsodhikonTextBox
        '
        Me.CBIsodhikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBIsodhikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBIsodhikonTextBox.Location = New System.Drawing.Point(171, 313)
        Me.CBIsodhikonTextBox.Name = "CBIsodhikonTextBox"
        Me.CBIsodhikonTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBIsodhikonTextBox.TabIndex = 632
        '
        'CBTrisagionTextBox
        '
        Me.CBTrisagionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBTrisagion", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBTrisagionTextBox.Location = New System.Drawing.Point(171, 463)
        Me.CBTrisagionTextBox.Name = "CBTrisagionTextBox"
        Me.CBTrisagionTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBTrisagionTextBox.TabIndex = 634
        '
        'CBHirmosTextBox
        '
        Me.CBHirmosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBHirmos", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBHirmosTextBox.Location = New System.Drawing.Point(171, 546)
        Me.CBHirmosTextBox.Name = "CBHirmosTextBox"
        Me.CBHirmosTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBHirmosTextBox.TabIndex = 636
        '
        'CBKinonikonTextBox
        '
        Me.CBKinonikonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBKinonikon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBKinonikonTextBox.Location = New System.Drawing.Point(171, 569)
        Me.CBKinonikonTextBox.Name = "CBKinonikonTextBox"
        Me.CBKinonikonTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBKinonikonTextBox.TabIndex = 638
        '
        'CBPostComTextBox
        '
        Me.CBPostComTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBPostCom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBPostComTextBox.Location = New System.Drawing.Point(171, 592)
        Me.CBPostComTextBox.Name = "CBPostComTextBox"
        Me.CBPostComTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBPostComTextBox.TabIndex = 640
        '
        'CBApolysisTextBox
        '
        Me.CBApolysisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBApolysis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBApolysisTextBox.Location = New System.Drawing.Point(171, 615)
        Me.CBApolysisTextBox.Name = "CBApolysisTextBox"
        Me.CBApolysisTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBApolysisTextBox.TabIndex = 642
        '
        'CBSpecialTextBox
        '
        Me.CBSpecialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBSpecial", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBSpecialTextBox.Location = New System.Drawing.Point(171, 644)
        Me.CBSpecialTextBox.Name = "CBSpecialTextBox"
        Me.CBSpecialTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBSpecialTextBox.TabIndex = 644
        '
        'CBLiturgyTextBox
        '
        Me.CBLiturgyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBLiturgy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBLiturgyTextBox.Location = New System.Drawing.Point(171, 258)
        Me.CBLiturgyTextBox.Name = "CBLiturgyTextBox"
        Me.CBLiturgyTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBLiturgyTextBox.TabIndex = 646
        '
        'CBGMATextBox1
        '
        Me.CBGMATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBGMA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBGMATextBox1.Location = New System.Drawing.Point(774, 426)
        Me.CBGMATextBox1.Name = "CBGMATextBox1"
        Me.CBGMATextBox1.Size = New System.Drawing.Size(100, 23)
        Me.CBGMATextBox1.TabIndex = 648
        '
        'CBOrthrosTextBox
        '
        Me.CBOrthrosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBOrthros", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBOrthrosTextBox.Location = New System.Drawing.Point(171, 226)
        Me.CBOrthrosTextBox.Name = "CBOrthrosTextBox"
        Me.CBOrthrosTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBOrthrosTextBox.TabIndex = 650
        '
        'CBEpistleTextBox
        '
        Me.CBEpistleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEpistle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEpistleTextBox.Location = New System.Drawing.Point(171, 493)
        Me.CBEpistleTextBox.Name = "CBEpistleTextBox"
        Me.CBEpistleTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEpistleTextBox.TabIndex = 652
        '
        'CBGospelTextBox
        '
        Me.CBGospelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBGospel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBGospelTextBox.Location = New System.Drawing.Point(171, 516)
        Me.CBGospelTextBox.Name = "CBGospelTextBox"
        Me.CBGospelTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBGospelTextBox.TabIndex = 654
        '
        'CBEmpty1TextBox
        '
        Me.CBEmpty1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty1TextBox.Location = New System.Drawing.Point(478, 529)
        Me.CBEmpty1TextBox.Name = "CBEmpty1TextBox"
        Me.CBEmpty1TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty1TextBox.TabIndex = 656
        '
        'CBEmpty2TextBox
        '
        Me.CBEmpty2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty2TextBox.Location = New System.Drawing.Point(478, 552)
        Me.CBEmpty2TextBox.Name = "CBEmpty2TextBox"
        Me.CBEmpty2TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty2TextBox.TabIndex = 658
        '
        'CBEmpty3TextBox
        '
        Me.CBEmpty3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty3TextBox.Location = New System.Drawing.Point(478, 575)
        Me.CBEmpty3TextBox.Name = "CBEmpty3TextBox"
        Me.CBEmpty3TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty3TextBox.TabIndex = 660
        '
        'CBEmpty4TextBox
        '
        Me.CBEmpty4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty4TextBox.Location = New System.Drawing.Point(478, 450)
        Me.CBEmpty4TextBox.Name = "CBEmpty4TextBox"
        Me.CBEmpty4TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty4TextBox.TabIndex = 662
        '
        'CBEmpty5TextBox
        '
        Me.CBEmpty5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty5TextBox.Location = New System.Drawing.Point(478, 397)
        Me.CBEmpty5TextBox.Name = "CBEmpty5TextBox"
        Me.CBEmpty5TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty5TextBox.TabIndex = 664
        '
        'CBEmpty6TextBox
        '
        Me.CBEmpty6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty6TextBox.Location = New System.Drawing.Point(478, 420)
        Me.CBEmpty6TextBox.Name = "CBEmpty6TextBox"
        Me.CBEmpty6TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty6TextBox.TabIndex = 666
        '
        'CBEmpty7TextBox1
        '
        Me.CBEmpty7TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty7TextBox1.Location = New System.Drawing.Point(774, 480)
        Me.CBEmpty7TextBox1.Name = "CBEmpty7TextBox1"
        Me.CBEmpty7TextBox1.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty7TextBox1.TabIndex = 668
        '
        'CBEmpty8TextBox1
        '
        Me.CBEmpty8TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty8TextBox1.Location = New System.Drawing.Point(774, 503)
        Me.CBEmpty8TextBox1.Name = "CBEmpty8TextBox1"
        Me.CBEmpty8TextBox1.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty8TextBox1.TabIndex = 670
        '
        'CBEmpty9TextBox1
        '
        Me.CBEmpty9TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty9TextBox1.Location = New System.Drawing.Point(774, 526)
        Me.CBEmpty9TextBox1.Name = "CBEmpty9TextBox1"
        Me.CBEmpty9TextBox1.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty9TextBox1.TabIndex = 672
        '
        'CBEmpty10TextBox
        '
        Me.CBEmpty10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty10TextBox.Location = New System.Drawing.Point(171, 196)
        Me.CBEmpty10TextBox.Name = "CBEmpty10TextBox"
        Me.CBEmpty10TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty10TextBox.TabIndex = 674
        '
        'CBEmpty11TextBox
        '
        Me.CBEmpty11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource1, "CBEmpty11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CBEmpty11TextBox.Location = New System.Drawing.Point(171, 173)
        Me.CBEmpty11TextBox.Name = "CBEmpty11TextBox"
        Me.CBEmpty11TextBox.Size = New System.Drawing.Size(100, 23)
        Me.CBEmpty11TextBox.TabIndex = 676
        '
        'LIST_USED_SYMBOLS
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1290, 683)
        Me.Controls.Add(Me.CBIdTextBox1)
        Me.Controls.Add(Me.CBMenaionQTextBox)
        Me.Controls.Add(Me.CBTriodionQTextBox)
        Me.Controls.Add(Me.CBAfterCrossQTextBox)
        Me.Controls.Add(Me.CBDayQTextBox)
        Me.Controls.Add(Me.CBTrop1TextBox)
        Me.Controls.Add(Me.CBTrop2TextBox)
        Me.Controls.Add(Me.CBTrop3TextBox)
        Me.Controls.Add(Me.CBTitularTextBox)
        Me.Controls.Add(Me.CBKondakionTextBox)
        Me.Controls.Add(Me.CBAntiphonsTextBox)
        Me.Controls.Add(Me.CBIsodhikonTextBox)
        Me.Controls.Add(Me.CBTrisagionTextBox)
        Me.Controls.Add(Me.CBHirmosTextBox)
        Me.Controls.Add(Me.CBKinonikonTextBox)
        Me.Controls.Add(Me.CBPostComTextBox)
        Me.Controls.Add(Me.CBApolysisTextBox)
        Me.Controls.Add(Me.CBSpecialTextBox)
        Me.Controls.Add(Me.CBLiturgyTextBox)
        Me.Controls.Add(Me.CBGMATextBox1)
        Me.Controls.Add(Me.CBOrthrosTextBox)
        Me.Controls.Add(Me.CBEpistleTextBox)
        Me.Controls.Add(Me.CBGospelTextBox)
        Me.Controls.Add(Me.CBEmpty1TextBox)
        Me.Controls.Add(Me.CBEmpty2TextBox)
        Me.Controls.Add(Me.CBEmpty3TextBox)
        Me.Controls.Add(Me.CBEmpty4TextBox)
        Me.Controls.Add(Me.CBEmpty5TextBox)
        Me.Controls.Add(Me.CBEmpty6TextBox)
        Me.Controls.Add(Me.CBEmpty7TextBox1)
        Me.Controls.Add(Me.CBEmpty8TextBox1)
        Me.Controls.Add(Me.CBEmpty9TextBox1)
        Me.Controls.Add(Me.CBEmpty10TextBox)
        Me.Controls.Add(Me.CBEmpty11TextBox)
        Me.Controls.Add(CBIdLabel)
        Me.Controls.Add(CBMenaionQLabel)
        Me.Controls.Add(CBTriodionQLabel)
        Me.Controls.Add(CBAfterCrossQLabel)
        Me.Controls.Add(CBDayQLabel)
        Me.Controls.Add(CBTrop1Label)
        Me.Controls.Add(CBTrop2Label1)
        Me.Controls.Add(CBTrop3Label1)
        Me.Controls.Add(CBTitularLabel1)
        Me.Controls.Add(CBKondakionLabel1)
        Me.Controls.Add(CBAntiphonsLabel1)
        Me.Controls.Add(CBIsodhikonLabel1)
        Me.Controls.Add(CBTrisagionLabel1)
        Me.Controls.Add(CBHirmosLabel)
        Me.Controls.Add(CBKinonikonLabel)
        Me.Controls.Add(CBPostComLabel)
        Me.Controls.Add(CBApolysisLabel)
        Me.Controls.Add(CBSpecialLabel)
        Me.Controls.Add(CBLiturgyLabel1)
        Me.Controls.Add(CBGMALabel)
        Me.Controls.Add(CBOrthrosLabel1)
        Me.Controls.Add(CBEpistleLabel1)
        Me.Controls.Add(CBGospelLabel1)
        Me.Controls.Add(CBEmpty1Label)
        Me.Controls.Add(CBEmpty2Label)
        Me.Controls.Add(CBEmpty3Label)
        Me.Controls.Add(CBEmpty4Label)
        Me.Controls.Add(CBEmpty5Label)
        Me.Controls.Add(CBEmpty6Label)
        Me.Controls.Add(CBEmpty7Label)
        Me.Controls.Add(CBEmpty8Label)
        Me.Controls.Add(CBEmpty9Label)
        Me.Controls.Add(CBEmpty10Label)
        Me.Controls.Add(CBEmpty11Label)
        Me.Controls.Add(Me.VPReadings)
        Me.Controls.Add(Me.AliGospel)
        Me.Controls.Add(Me.AliEpistle)
        Me.Controls.Add(Me.Apolysis)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.Special)
        Me.Controls.Add(Me.PCommunion)
        Me.Controls.Add(Me.Kinonikon)
        Me.Controls.Add(Me.Hirmos)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.Gospel)
        Me.Controls.Add(Me.Epistle)
        Me.Controls.Add(Me.Orthros)
        Me.Controls.Add(Me.Trisagion)
        Me.Controls.Add(Me.Isodhikon)
        Me.Controls.Add(Me.Titular)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Kondakion)
        Me.Controls.Add(Me.Trop3)
        Me.Controls.Add(Me.Trop2)
        Me.Controls.Add(Me.Trop1)
        Me.Controls.Add(Me.Liturgy)
        Me.Controls.Add(Me.Antiphons)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(CBTrop2Label)
        Me.Controls.Add(CBTrop3Label)
        Me.Controls.Add(CBTitularLabel)
        Me.Controls.Add(CBKondakionLabel)
        Me.Controls.Add(CBAntiphonsLabel)
        Me.Controls.Add(CBIsodhikonLabel)
        Me.Controls.Add(CBTrisagionLabel)
        Me.Controls.Add(CBLiturgyLabel)
        Me.Controls.Add(CBOrthrosLabel)
        Me.Controls.Add(CBEpistleLabel)
        Me.Controls.Add(CBGospelLabel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "LIST_USED_SYMBOLS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "     U S E D     S Y M B O L S"
        CType(Me.Typiconc_QualeNorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckerBoardBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Antiphons As System.Windows.Forms.ListBox
    Friend WithEvents Liturgy As System.Windows.Forms.ListBox
    Friend WithEvents Trop1 As System.Windows.Forms.ListBox
    Friend WithEvents Trop2 As System.Windows.Forms.ListBox
    Friend WithEvents Trop3 As System.Windows.Forms.ListBox
    Friend WithEvents Kondakion As System.Windows.Forms.ListBox
    Friend WithEvents Gospel As System.Windows.Forms.ListBox
    Friend WithEvents Epistle As System.Windows.Forms.ListBox
    Friend WithEvents Orthros As System.Windows.Forms.ListBox
    Friend WithEvents Trisagion As System.Windows.Forms.ListBox
    Friend WithEvents Isodhikon As System.Windows.Forms.ListBox
    Friend WithEvents Titular As System.Windows.Forms.ListBox
    Friend WithEvents VPReadings As System.Windows.Forms.ListBox
    Friend WithEvents AliGospel As System.Windows.Forms.ListBox
    Friend WithEvents AliEpistle As System.Windows.Forms.ListBox
    Friend WithEvents Apolysis As System.Windows.Forms.ListBox
    Friend WithEvents Special As System.Windows.Forms.ListBox
    Friend WithEvents PCommunion As System.Windows.Forms.ListBox
    Friend WithEvents Kinonikon As System.Windows.Forms.ListBox
    Friend WithEvents Hirmos As System.Windows.Forms.ListBox
    Friend WithEvents CheckerBoardBindingSource As BindingSource
    Friend WithEvents Typiconc_QualeNorDataSet As typiconc_QualeNorDataSet
    Friend WithEvents CheckerBoardBindingSource1 As BindingSource
    Friend WithEvents CheckerBoardTableAdapter As typiconc_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter
    Friend WithEvents CBIdTextBox1 As TextBox
    Friend WithEvents CBMenaionQTextBox As TextBox
    Friend WithEvents CBTriodionQTextBox As TextBox
    Friend WithEvents CBAfterCrossQTextBox As TextBox
    Friend WithEvents CBDayQTextBox As TextBox
    Friend WithEvents CBTrop1TextBox As TextBox
    Friend WithEvents CBTrop2TextBox As TextBox
    Friend WithEvents CBTrop3TextBox As TextBox
    Friend WithEvents CBTitularTextBox As TextBox
    Friend WithEvents CBKondakionTextBox As TextBox
    Friend WithEvents CBAntiphonsTextBox As TextBox
    Friend WithEvents CBIsodhikonTextBox As TextBox
    Friend WithEvents CBTrisagionTextBox As TextBox
    Friend WithEvents CBHirmosTextBox As TextBox
    Friend WithEvents CBKinonikonTextBox As TextBox
    Friend WithEvents CBPostComTextBox As TextBox
    Friend WithEvents CBApolysisTextBox As TextBox
    Friend WithEvents CBSpecialTextBox As TextBox
    Friend WithEvents CBLiturgyTextBox As TextBox
    Friend WithEvents CBGMATextBox1 As TextBox
    Friend WithEvents CBOrthrosTextBox As TextBox
    Friend WithEvents CBEpistleTextBox As TextBox
    Friend WithEvents CBGospelTextBox As TextBox
    Friend WithEvents CBEmpty1TextBox As TextBox
    Friend WithEvents CBEmpty2TextBox As TextBox
    Friend WithEvents CBEmpty3TextBox As TextBox
    Friend WithEvents CBEmpty4TextBox As TextBox
    Friend WithEvents CBEmpty5TextBox As TextBox
    Friend WithEvents CBEmpty6TextBox As TextBox
    Friend WithEvents CBEmpty7TextBox1 As TextBox
    Friend WithEvents CBEmpty8TextBox1 As TextBox
    Friend WithEvents CBEmpty9TextBox1 As TextBox
    Friend WithEvents CBEmpty10TextBox As TextBox
    Friend WithEvents CBEmpty11TextBox As TextBox
End Class

Imports MySqlConnector

''' <summary>
''' The program's typed DataSet: the 23 tables of the MariaDB database, with the columns the forms bind.
''' A column written +Name is the table's auto-numbered key, #Name its key, %Name a number, @Name a date;
''' the rest hold text.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Partial Public Class typiconc_QualeNorDataSet
    Inherits DataSet

    ''' <summary>
    ''' Each inner array describes one table: entry 0 is the table name and every later entry is a
    ''' column, read by the constructor in this order. Only a column's first character is checked
    ''' for a mark, and a marked name loses that character. So "%MenaionQ" becomes the Integer
    ''' column MenaionQ, while "AC-Reference" stays whole as a String column, and a text column
    ''' cannot start with +, #, % or @. The names must match the database's, since Fill maps SELECT
    ''' * result columns onto these by name.
    ''' </summary>
    Friend Shared ReadOnly TableColumns As String()() = {
        New String() {"AfterCross", "#AC-Index", "AC-Reference", "AC-Feast", "AC-Class", "AC-Short Name", "AC-Description", "AC-Liturgy Gospel", "AC-Gospel_Text"},
        New String() {"CalculatedTable", "+CALid", "%MenaionQ", "%TriodionQ", "%AfterCrossQ", "%DayQ", "LiturgyCAL", "IsozikonCAL", "KondakionCAL", "TrisagionQ", "HirmosCal", "ApolysisCAL", "AscetismCAL"},
        New String() {"CheckerBoard", "+CBId", "%CBMenaionQ", "%CBTriodionQ", "%CBAfterCrossQ", "%CBDayQ", "CBTrop1", "CBTrop2", "CBTrop3", "CBTitular", "CBKondakion", "CBAntiphons", "CBIsodhikon", "CBTrisagion", "CBHirmos", "CBKinonikon", "CBPostCom", "CBApolysis", "CBSpecial", "CBLiturgy", "CBGMA", "CBOrthros", "CBEpistle", "CBGospel", "CBEmpty1", "CBEmpty2", "CBEmpty3", "CBEmpty4", "CBEmpty5", "CBEmpty6", "CBEmpty7", "CBEmpty8", "CBEmpty9", "CBEmpty10", "CBEmpty11"},
        New String() {"Daily", "#D-Index", "D-Reference", "D-Antiphons Prayer", "D-Antiphons", "D-Isozikon", "D-Troparion1", "D-Troparion2", "D-Theotokion", "D-Kondakion1", "D-Kondakion2", "D-Trisagion", "D-Prokimenon", "D-Liturgy Epistle", "D-Alleluia", "D-Liturgy Gospel", "D-Hirmos", "D-Kinonikon", "D-Post Communion", "D-Apolysis"},
        New String() {"DetailedDaily", "#dD-Index", "dD-Antiphons Prayer", "dD-Antiphons", "dD-Isozikon", "dD-Troparion1", "dD-Troparion2", "dD-Theotokion", "dD-Kondakion1", "dD-Kondakion2", "dD-Trisagion", "dD-Prokimenon", "dD-Liturgy Epistle", "dD-Alleluia", "dD-Liturgy Gospel", "dD-Hirmos", "dD-Kinonikon", "dD-Post Communion", "dD-Apolysis"},
        New String() {"DetailedMenaion", "#dM-Index", "dM-Antiphons", "dM-Isozikon", "dM-Troparion1", "dM-Troparion2", "dM-Troparion3", "dM-Kondakion1", "dM-Kondakion2", "dM-Trisagion", "dM-Liturgy Epistle", "dM-Liturgy Gospel", "dM-Hirmos", "dM-Kinonikon", "dM-Apolysis", "dM-Field1", "dM-Field2", "dM-Field3"},
        New String() {"DetailedSSat", "#dSt-Index", "dSt-Antiphons", "dSt-Isozikon", "dSt-Troparion1", "dSt-Troparion2", "dSt-Troparion3", "dSt-Kondakion1", "dSt-Kondakion2", "dSt-Trisagion", "dSt-Liturgy Epistle", "dSt-Liturgy Gospel", "dSt-Hirmos", "dSt-Kinonikon", "dSt-Apolysis", "dSt-Field1", "dSt-Field2", "dSt-Field3"},
        New String() {"DetailedSSun", "#dSS-Index", "dSS-Antiphons", "dSS-Isozikon", "dSS-Troparion1", "dSS-Troparion2", "dSS-Troparion3", "dSS-Kondakion1", "dSS-Kondakion2", "dSS-Trisagion", "dSS-Liturgy Epistle", "dSS-Liturgy Gospel", "dSS-Hirmos", "dSS-Kinonikon", "dSS-Apolysis", "dSS-Field1", "dSS-Field2", "dSS-Field3"},
        New String() {"DetailedTriodion", "#dt-Index", "dt-Antiphons", "dt-Isozikon", "dt-Troparion1", "dt-Troparion2", "dt-Troparion3", "dt-Kondakion1", "dt-Kondakion2", "dt-Trisagion", "dt-Liturgy Epistle", "dt-Liturgy Gospel", "dt-Hirmos", "dt-Kinonikon", "dt-Apolysis", "dt-Field1", "dt-Field2", "dt-Field3"},
        New String() {"Eothena", "#EO-Index", "EO-Reference", "EO-Orthros Gospel", "EO-Orthros Gospel Text"},
        New String() {"LOGUsers", "+LOGIndex", "LOGDate", "LOGTime", "LOGUserName", "LOGPCName", "LOGOS", "LOGVersion", "LOGPlatform"},
        New String() {"Menaion", "#M-Index", "M-Reference", "M-Feast", "M-Class", "M-Orthros Gospel", "M-Liturgy Type", "M-Antiphons", "M-Isozikon", "M-Troparion1", "M-Troparion2", "M-Troparion3", "M-Kondakion1", "M-Kondakion2", "M-Trisagion", "M-Liturgy Epistle", "M-Liturgy Gospel", "M-Hirmos", "M-Kinonikon", "M-Post Communion", "M-Apolysis", "M-Special Blessings"},
        New String() {"mvReadings", "#mvIndex", "mvReading1", "mvReading2", "mvReading3", "mvReading4", "mvReading5", "mvReading6", "mvReading7", "mvReading8", "mvReading9"},
        New String() {"OCTOECHOS", "#OCTO-Index", "OCTO-Troparion", "OCTO-Hypacoi", "OCTO-Theotokion", "OCTO-Kondakion", "OCTO-Prokimenon", "OCTO-Alleluia", "OCTO-Kinonikon", "OCTO-Apolysis", "OCTO-TroparionText", "OCTO-AntiphonsTEXT", "OCTO-AntiphonsPRAYER"},
        New String() {"SimilarCodeTank", "+Id", "%SimilarCode", "@RecordDate"},
        New String() {"SpecialSaturday", "#SSAT-Index", "SSAT-Reference", "SSAT-Feast", "SSAT-Class", "SSAT-Orthros Gospel", "SSAT-Liturgy Type", "SSAT-Antiphons", "SSAT-Isozikon", "SSAT-Troparion1", "SSAT-Troparion2", "SSAT-Troparion3", "SSAT-Kondakion1", "SSAT-Kondakion2", "SSAT-Trisagion", "SSAT-Liturgy Epistle", "SSAT-Liturgy Gospel", "SSAT-Hirmos", "SSAT-Kinonikon", "SSAT-Post Communion", "SSAT-Apolysis", "SSAT-Special Blessings"},
        New String() {"SpecialSun", "#SSUN-Index", "SSUN-Reference", "SSUN-Feast", "SSUN-Class", "SSUN-Orthros Gospel", "SSUN-Liturgy Type", "SSUN-Antiphons", "SSUN-Isozikon", "SSUN-Troparion1", "SSUN-Troparion2", "SSUN-Troparion3", "SSUN-Kondakion1", "SSUN-Kondakion2", "SSUN-Trisagion", "SSUN-Liturgy Epistle", "SSUN-Liturgy Gospel", "SSUN-Hirmos", "SSUN-Kinonikon", "SSUN-Post Communion", "SSUN-Apolysis", "SSUN-Special Blessings"},
        New String() {"SSnReadings", "#SSnIndex", "SSnReading1", "SSnReading2", "SSnReading3", "SSnReading4", "SSnReading5", "SSnReading6", "SSnReading7", "SSnReading8", "SSnReading9"},
        New String() {"SStReadings", "#SStIndex", "SStReading1", "SStReading2", "SStReading3", "SStReading4", "SStReading5", "SStReading6", "SStReading7", "SStReading8", "SStReading9"},
        New String() {"TRISAGIONtext", "+Index", "%TrisagionINDEX", "TrisagionTXT"},
        New String() {"Triodion", "#T-Index", "T-Reference", "T-Feast", "T-Class", "T-Orthros Gospel", "T-Liturgy Type", "T-Antiphons", "T-Isozikon", "T-Troparion1", "T-Troparion2", "T-Troparion3", "T-Kondakion1", "T-Kondakion2", "T-Trisagion", "T-Liturgy Epistle", "T-Liturgy Gospel", "T-Hirmos", "T-Kinonikon", "T-Post Communion", "T-Apolysis", "T-Special Blessings"},
        New String() {"tvReadings", "#tvIndex", "tvReading1", "tvReading2", "tvReading3", "tvReading4", "tvReading5", "tvReading6", "tvReading7", "tvReading8", "tvReading9"},
        New String() {"WorkMenaion", "#Id", "Cellength", "Middle", "Bottom", "ClassFeast"}
    }

    ''' <summary>
    ''' Builds every table and column here, so they all exist before any adapter fills them. A #
    ''' column gets the same plain Integer column as %, and no PrimaryKey or unique constraint is
    ''' set on either. A repeated table name, or a repeated column name within one table, makes the
    ''' Add call throw DuplicateNameException.
    ''' </summary>
    Public Sub New()
        DataSetName = "typiconc_QualeNorDataSet"
        For Each definition In TableColumns
            ' Tables.Add(name) creates an empty DataTable and returns it, so its columns can be
            ' added straight away.
            Dim table As DataTable = Tables.Add(definition(0))
            ' Skip(1) leaves out entry 0, the table name.
            For Each column In definition.Skip(1)
                ' column(0) is the first Char, so an empty column name would throw here.
                Select Case column(0)
                    Case "+"c
                        ' New rows count down from -1 until the database gives them their number.
                        With table.Columns.Add(column.Substring(1), GetType(Integer))
                            .AutoIncrement = True
                            .AutoIncrementSeed = -1
                            .AutoIncrementStep = -1
                        End With
                    ' Both marks give an Integer column that holds DBNull when empty.
                    Case "#"c, "%"c
                        table.Columns.Add(column.Substring(1), GetType(Integer))
                    Case "@"c
                        table.Columns.Add(column.Substring(1), GetType(Date))
                    Case Else
                        ' An unmarked name is used whole, spaces and hyphens included, as in
                        ' "AC-Liturgy Gospel".
                        table.Columns.Add(column, GetType(String))
                End Select
            Next
        Next
    End Sub

    ''' <summary>
    ''' Each property looks its table up by name on every call and returns the DataTable made in the
    ''' constructor, so forms and adapters share the same rows. An unknown name would make
    ''' Tables(name) return Nothing.
    ''' </summary>
    Public ReadOnly Property AfterCross As DataTable
        Get
            Return Tables("AfterCross")
        End Get
    End Property

    Public ReadOnly Property CalculatedTable As DataTable
        Get
            Return Tables("CalculatedTable")
        End Get
    End Property

    Public ReadOnly Property CheckerBoard As DataTable
        Get
            Return Tables("CheckerBoard")
        End Get
    End Property

    Public ReadOnly Property Daily As DataTable
        Get
            Return Tables("Daily")
        End Get
    End Property

    Public ReadOnly Property DetailedDaily As DataTable
        Get
            Return Tables("DetailedDaily")
        End Get
    End Property

    Public ReadOnly Property DetailedMenaion As DataTable
        Get
            Return Tables("DetailedMenaion")
        End Get
    End Property

    Public ReadOnly Property DetailedSSat As DataTable
        Get
            Return Tables("DetailedSSat")
        End Get
    End Property

    Public ReadOnly Property DetailedSSun As DataTable
        Get
            Return Tables("DetailedSSun")
        End Get
    End Property

    Public ReadOnly Property DetailedTriodion As DataTable
        Get
            Return Tables("DetailedTriodion")
        End Get
    End Property

    Public ReadOnly Property Eothena As DataTable
        Get
            Return Tables("Eothena")
        End Get
    End Property

    ''' <summary>
    ''' LOGIndex here is auto-numbered, so rows added locally carry negative numbers until Update
    ''' writes back the database's own numbers.
    ''' </summary>
    Public ReadOnly Property LOGUsers As DataTable
        Get
            Return Tables("LOGUsers")
        End Get
    End Property

    Public ReadOnly Property Menaion As DataTable
        Get
            Return Tables("Menaion")
        End Get
    End Property

    Public ReadOnly Property mvReadings As DataTable
        Get
            Return Tables("mvReadings")
        End Get
    End Property

    Public ReadOnly Property OCTOECHOS As DataTable
        Get
            Return Tables("OCTOECHOS")
        End Get
    End Property

    ''' <summary>
    ''' Holds the DataSet's only Date column, RecordDate, beside the auto-numbered Id.
    ''' </summary>
    Public ReadOnly Property SimilarCodeTank As DataTable
        Get
            Return Tables("SimilarCodeTank")
        End Get
    End Property

    Public ReadOnly Property SpecialSaturday As DataTable
        Get
            Return Tables("SpecialSaturday")
        End Get
    End Property

    Public ReadOnly Property SpecialSun As DataTable
        Get
            Return Tables("SpecialSun")
        End Get
    End Property

    Public ReadOnly Property SSnReadings As DataTable
        Get
            Return Tables("SSnReadings")
        End Get
    End Property

    Public ReadOnly Property SStReadings As DataTable
        Get
            Return Tables("SStReadings")
        End Get
    End Property

    Public ReadOnly Property TRISAGIONtext As DataTable
        Get
            Return Tables("TRISAGIONtext")
        End Get
    End Property

    Public ReadOnly Property Triodion As DataTable
        Get
            Return Tables("Triodion")
        End Get
    End Property

    Public ReadOnly Property tvReadings As DataTable
        Get
            Return Tables("tvReadings")
        End Get
    End Property

    ''' <summary>
    ''' Id is marked # rather than +, so new rows get no number from the DataTable and the code must
    ''' set one.
    ''' </summary>
    Public ReadOnly Property WorkMenaion As DataTable
        Get
            Return Tables("WorkMenaion")
        End Get
    End Property
End Class

Namespace typiconc_QualeNorDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one table of the database named by the PrineTec connection string of the
    ''' program's config file.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")>
    Public MustInherit Class TableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Set once by the subclass constructor, then used as the MariaDB table name between
        ''' backticks in the SELECT that both Fill and Update start from.
        ''' </summary>
        Private ReadOnly TableName As String

        ''' <summary>
        ''' With the default True, Fill empties the DataTable first, dropping unsaved changes, so
        ''' the table ends up holding the database's rows. With False, the rows already there stay
        ''' and the fetched ones are loaded beside them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Protected, so an adapter is only made through a subclass that fixes its table name.
        ''' </summary>
        Protected Sub New(tableName As String)
            Me.TableName = tableName
        End Sub

        ''' <summary>
        ''' Every Fill and Update gets a new adapter and connection built from the "PrineTec"
        ''' connection string. The adapter opens the connection for its call and closes it again, so
        ''' no connection is held between calls. If the config has no such entry, ConnectionStrings
        ''' returns Nothing and this line throws.
        ''' </summary>
        Private Function NewDataAdapter() As MySqlDataAdapter
            Dim connection As New MySqlConnection(Configuration.ConfigurationManager.ConnectionStrings("PrineTec").ConnectionString)
            Return New MySqlDataAdapter("SELECT * FROM `" & TableName & "`", connection)
        End Function

        ''' <summary>
        ''' Returns the number of rows Fill added.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using adapter = NewDataAdapter()
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Writes the added, changed and deleted rows; the builder's commands take every value as a
        ''' parameter and find a row by its key.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            ' Under Mono a binding source's EndEdit leaves the edit of a bound row open; close it.
            For Each row As DataRow In dataTable.Rows
                ' A row has a Proposed version only while an edit is open. EndEdit makes those
                ' values current, so the adapter reads the edited row with its new values.
                If row.HasVersion(DataRowVersion.Proposed) Then row.EndEdit()
            Next
            ' The builder derives INSERT, UPDATE and DELETE from the SELECT's result metadata,
            ' which needs a primary key or unique column in the database table.
            Using adapter = NewDataAdapter(), builder As New MySqlCommandBuilder(adapter)
                ' OverwriteChanges makes UPDATE and DELETE find a row by its key alone, so a save
                ' replaces whatever another connection wrote since the Fill instead of raising a
                ' concurrency error.
                builder.ConflictOption = ConflictOption.OverwriteChanges
                ' Within a save's transaction the rows keep their changes until it has committed.
                adapter.AcceptChangesDuringUpdate = Transactions.Transaction.Current Is Nothing
                ' Only + columns were made AutoIncrement, and each table has at most one, so this
                ' finds that column or Nothing. For tables such as Daily or WorkMenaion it finds
                ' Nothing, and no number is written back.
                Dim key = dataTable.Columns.Cast(Of DataColumn).FirstOrDefault(Function(c) c.AutoIncrement)
                ' RowUpdated is raised after each row's command has run and before that row is
                ' accepted, so a number written into the row here is the one that is kept.
                AddHandler adapter.RowUpdated, Sub(sender, e)
                                                   ' LastInsertedId is the auto-increment number
                                                   ' MariaDB gave the INSERT. A new row holding -1
                                                   ' whose insert got 57 ends up with 57, so bound
                                                   ' controls and later updates use the real key.
                                                   ' Updates and deletes skip this and keep their key.
                                                   If key IsNot Nothing And e.StatementType = StatementType.Insert Then e.Row(key) = CInt(e.Command.LastInsertedId)
                                               End Sub
                ' Returns the number of rows written, counting added, changed and deleted rows.
                ' The first row whose command fails throws, and rows written before it stay
                ' written unless a surrounding transaction rolls back.
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Each subclass only fixes the table name, which matches the DataTable of the same name in
    ''' TableColumns, so its Fill and Update work on that table's rows.
    ''' </summary>
    Public Class AfterCrossTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("AfterCross")
        End Sub
    End Class

    Public Class CalculatedTableTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("CalculatedTable")
        End Sub
    End Class

    Public Class CheckerBoardTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("CheckerBoard")
        End Sub
    End Class

    Public Class DailyTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("Daily")
        End Sub
    End Class

    Public Class DetailedDailyTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("DetailedDaily")
        End Sub
    End Class

    Public Class DetailedMenaionTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("DetailedMenaion")
        End Sub
    End Class

    Public Class DetailedSSatTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("DetailedSSat")
        End Sub
    End Class

    Public Class DetailedSSunTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("DetailedSSun")
        End Sub
    End Class

    Public Class DetailedTriodionTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("DetailedTriodion")
        End Sub
    End Class

    Public Class EothenaTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("Eothena")
        End Sub
    End Class

    ''' <summary>
    ''' LOGUsers has an auto-numbered key, so Update puts each new LOGIndex from the database back
    ''' into its row.
    ''' </summary>
    Public Class LOGUsersTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("LOGUsers")
        End Sub
    End Class

    Public Class MenaionTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("Menaion")
        End Sub
    End Class

    Public Class mvReadingsTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("mvReadings")
        End Sub
    End Class

    Public Class OCTOECHOSTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("OCTOECHOS")
        End Sub
    End Class

    Public Class SimilarCodeTankTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SimilarCodeTank")
        End Sub
    End Class

    Public Class SpecialSaturdayTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SpecialSaturday")
        End Sub
    End Class

    Public Class SpecialSunTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SpecialSun")
        End Sub
    End Class

    Public Class SSnReadingsTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SSnReadings")
        End Sub
    End Class

    Public Class SStReadingsTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SStReadings")
        End Sub
    End Class

    Public Class TRISAGIONtextTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("TRISAGIONtext")
        End Sub
    End Class

    Public Class TriodionTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("Triodion")
        End Sub
    End Class

    Public Class tvReadingsTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("tvReadings")
        End Sub
    End Class

    ''' <summary>
    ''' WorkMenaion has no auto-numbered column, so its Update writes no key back.
    ''' </summary>
    Public Class WorkMenaionTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("WorkMenaion")
        End Sub
    End Class

    ''' <summary>
    ''' Holds the adapters a form uses, as the designers set them.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        ''' <summary>
        ''' Each property holds the adapter a form's designer assigns for that table. An adapter the
        ''' form never sets stays Nothing.
        ''' </summary>
        Public Property AfterCrossTableAdapter As AfterCrossTableAdapter
        Public Property CalculatedTableTableAdapter As CalculatedTableTableAdapter
        Public Property CheckerBoardTableAdapter As CheckerBoardTableAdapter
        Public Property DailyTableAdapter As DailyTableAdapter
        Public Property DetailedDailyTableAdapter As DetailedDailyTableAdapter
        Public Property DetailedMenaionTableAdapter As DetailedMenaionTableAdapter
        Public Property DetailedSSatTableAdapter As DetailedSSatTableAdapter
        Public Property DetailedSSunTableAdapter As DetailedSSunTableAdapter
        Public Property DetailedTriodionTableAdapter As DetailedTriodionTableAdapter
        Public Property EothenaTableAdapter As EothenaTableAdapter
        Public Property LOGUsersTableAdapter As LOGUsersTableAdapter
        Public Property MenaionTableAdapter As MenaionTableAdapter
        Public Property mvReadingsTableAdapter As mvReadingsTableAdapter
        Public Property OCTOECHOSTableAdapter As OCTOECHOSTableAdapter
        Public Property SimilarCodeTankTableAdapter As SimilarCodeTankTableAdapter
        Public Property SpecialSaturdayTableAdapter As SpecialSaturdayTableAdapter
        Public Property SpecialSunTableAdapter As SpecialSunTableAdapter
        Public Property SSnReadingsTableAdapter As SSnReadingsTableAdapter
        Public Property SStReadingsTableAdapter As SStReadingsTableAdapter
        Public Property TRISAGIONtextTableAdapter As TRISAGIONtextTableAdapter
        Public Property TriodionTableAdapter As TriodionTableAdapter
        Public Property tvReadingsTableAdapter As tvReadingsTableAdapter
        Public Property WorkMenaionTableAdapter As WorkMenaionTableAdapter
    End Class
End Namespace

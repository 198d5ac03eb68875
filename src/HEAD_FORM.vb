' Holds the designer-generated half of a Windows Forms class: a typed dataset, two table adapters
' with their binding sources, two BackgroundWorkers, many text boxes and a save button. It also
' holds class-level fields that the rest of the class shares. No field is initialized here, so
' integers start at zero, dates at the minimum date, booleans at False and strings at Nothing
' until other code assigns them. The imports bring OleDb, the Registry module's members, Office
' interop and cryptography types into scope for that other code.
Imports System.Data.OleDb
Imports Microsoft.Win32.Registry
Imports Microsoft.Office.Interop
Imports System.Security.Cryptography


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Generated adapters clear a table before Fill by default (ClearBeforeFill), so refilling
    ''' replaces its rows rather than adding to them. Tables bound through the binding sources below
    ''' raise change notifications on whatever thread fills them, so the binding sources are kept
    ''' quiet while the BackgroundWorkers fill them (QUIET_BINDINGS).
    ''' </summary>
    Friend WithEvents Typiconc_QualeNorDataSet As typiconc_QualeNorDataSet
    Friend WithEvents LOGPlatformTextBox As TextBox
    Friend WithEvents GoFast_Abstinence As TextBox
    Friend WithEvents GoPetitions As TextBox
    ''' <summary>
    ''' Declared WithEvents so that DoWork and RunWorkerCompleted handlers elsewhere in the class
    ''' can attach with Handles. DoWork runs off the UI thread, so it should not touch these text
    ''' boxes directly.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CalculatedTableBindingSource As BindingSource
    Friend WithEvents CalculatedTableTableAdapter As typiconc_QualeNorDataSetTableAdapters.CalculatedTableTableAdapter
    Friend WithEvents CALidTextBox As TextBox
    Friend WithEvents MenaionQTextBox As TextBox
    Friend WithEvents TriodionQTextBox As TextBox
    Friend WithEvents AfterCrossQTextBox As TextBox
    Friend WithEvents DayQTextBox As TextBox
    Friend WithEvents LiturgyCALTextBox As TextBox
    Friend WithEvents IsozikonCALTextBox As TextBox
    Friend WithEvents KondakionCALTextBox As TextBox
    Friend WithEvents TrisagionQTextBox As TextBox
    Friend WithEvents HirmosCalTextBox As TextBox
    Friend WithEvents ApolysisCALTextBox As TextBox
    Friend WithEvents AscetismCALTextBox As TextBox
    Friend WithEvents FastIndex As TextBox
    Friend WithEvents PetitionsIndex As TextBox
    Friend WithEvents OrthrosIndex As TextBox
    Friend WithEvents SpecialIndex As TextBox
    Friend WithEvents ApolysisIndex As TextBox
    Friend WithEvents PostCIndex As TextBox
    Friend WithEvents KinonikonIndex As TextBox
    Friend WithEvents HirmosIndex As TextBox
    Friend WithEvents GospelIndex As TextBox
    Friend WithEvents EpistleIndex As TextBox
    Friend WithEvents TrisagionIndex As TextBox
    Friend WithEvents KondakionIndex As TextBox
    Friend WithEvents AntiphonIndex As TextBox
    Friend WithEvents LiturgyIndex As TextBox
    Friend WithEvents TitularIndex As TextBox
    Friend WithEvents Trop3Index As TextBox
    Friend WithEvents Trop2Index As TextBox
    Friend WithEvents Trop1Index As TextBox
    Friend WithEvents IsozikonIndex As TextBox
    Friend WithEvents SaveCHECKERBOARD As Button
    Friend WithEvents TRISAGIONtextBindingSource As BindingSource
    Friend WithEvents TRISAGIONtextTableAdapter As typiconc_QualeNorDataSetTableAdapters.TRISAGIONtextTableAdapter
    Friend WithEvents IndexTextBox As TextBox
    Friend WithEvents TrisagionINDEXTextBox As TextBox
    Friend WithEvents TrisagionTXTTextBox As TextBox
    ''' <summary>
    ''' This second worker has its own events, and both workers can run at the same time, so any
    ''' field they both touch is shared across threads.
    ''' </summary>
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' These fields are Public, so other forms and modules can read and set them directly. As plain
    ''' Integers they read as zero until assigned.
    ''' </summary>
    Public CalendarIndex As Integer
    Dim AfterCrossStartDate As Date
    Public AfterCrossFeastIndex As Integer
    Public DayofWeekIndex As Integer
    Public Eothina As Integer
    Public TriodionIndex As Integer

    ''' <summary>
    ''' Until assigned, these read as False and Nothing, and any check made on them earlier sees
    ''' those defaults.
    ''' </summary>
    Public AcceptKEEPINGYourDATA As Boolean
    Dim EnteredPassword As String
    Dim MAKE_BACKUP As Boolean

    Dim BackgroundDone As Integer
    Dim DayofWeekText As String
    Dim EasterDate As Date
    Dim ArabicMonth As String


    '************START DECLARATIONS FOR CODE IN THE LOAD CHECKER BOARD ROUTINE

    Dim LastEasterDate As Date
    ''' <summary>
    ''' Each date defaults to midnight on 1 January of year 1 until assigned. Any comparison made
    ''' before the load routine sets them sees that earliest possible date.
    ''' </summary>
    Dim TriodionStartDate As Date
    Dim CrossFeastDate As Date
    Dim LastCrossFeastDate As Date
    Dim LastAfterCrossStartDate As Date
    Dim LeaveTakingPresentation As Date
    Dim LeaveTakingPentecost As Date
    Dim PreviousFridayDate As Date
    Dim AllSaintsDay As Date
    Dim Acathist5 As Date
    Dim Acathist4 As Date
    Dim Acathist3 As Date
    Dim Acathist2 As Date
    Dim Acathist1 As Date

    '************END DECLARATIONS FOR CODE IN THE LOAD CHECKER BOARD ROUTINE   

    Dim xHymns As String
    Dim EpistleTxt As String
    Dim GospelTxt As String
    'TAKING OUT DUPLICATES***************************

    Dim EpistleHolder As String
    Dim GospelHolder As String
    Dim LRGospelHolder As String
    Dim LREpistleHolder As String

    'TAKING OUT DUPLICATES***************************

    Dim oRange As Excel.Range
    Dim SaveMarker As String
    Dim EnteredEmail As String

End Class

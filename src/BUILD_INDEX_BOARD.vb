' Declares the Windows Forms controls and data components of a form that shows grid text columns
' bound to a CheckerBoard table, along with a set of private string slots named after those
' columns. The class is partial and marked as designer-generated, so its other parts supply layout
' and event code and reach every field by name. With Option Strict Off, late binding and implicit
' narrowing conversions compile here. Imports System.DateTime lets DateTime's shared members, such
' as Now, be called without qualification.
Option Explicit On
Option Strict Off

Imports System.Data.OleDb
Imports System.DateTime
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BUILD_INDEX_BOARD
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this class attach to these controls' events through
    ''' Handles clauses, and Friend makes each control reachable from other code in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents TOm As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TOt As TextBox
    Friend WithEvents FROMt As TextBox
    Friend WithEvents ActualSelection As TextBox
    Friend WithEvents MClassCombo As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TClassCombo As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TriodionFilterBTN As Button
    ''' <summary>
    ''' Each column field is a text column whose name pairs a CB prefix with a field name. The
    ''' Copied strings below reuse most of those same names, such as Trop1, Epistle and Gospel.
    ''' </summary>
    Friend WithEvents CBIdDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBMenaionQDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBTriodionQDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBAfterCrossQDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBDayQDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBLiturgyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBAntiphonsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBIsodhikonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBTrop1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBTrop2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBTrop3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBTitularDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBKondakionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBTrisagionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBEpistleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBGospelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBHirmosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBKinonikonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBPostComDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBApolysisDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBSpecialDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBOrthrosDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBEmpty4DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBEmpty5DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBEmpty6DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBEmpty11DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CBEmpty10DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FILLspecificBTN As Button
    Friend WithEvents SpecificFIELD As ComboBox
    Friend WithEvents ToReplacementTXT As TextBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents FromTXT As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    ''' <summary>
    ''' Under Windows Forms rules, radio buttons that share a parent container are mutually
    ''' exclusive, so which of these can be checked together depends on the group box each one is
    ''' placed in.
    ''' </summary>
    Friend WithEvents NoPENTECOSTARIONSrb As RadioButton
    Friend WithEvents PENTECOSTARIONSrb As RadioButton
    Friend WithEvents NOFilter As RadioButton
    Friend WithEvents TRIODIONSrb As RadioButton
    Friend WithEvents NoTRIODIONSrb As RadioButton
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents CheckSymbolsButton As Button
    Friend WithEvents WithLentBtn As RadioButton
    Friend WithEvents WITHOUTFASTINGbtn As RadioButton
    Friend WithEvents TextBox2 As TextBox
    ''' <summary>
    ''' The typed table adapter fills and updates the CheckerBoard table of the typed dataset. The
    ''' binding source sits between that table and any bound control and tracks the current row.
    ''' </summary>
    Friend WithEvents Typiconc_QualeNorDataSet As typiconc_QualeNorDataSet
    Friend WithEvents CheckerBoardBindingSource1 As BindingSource
    Friend WithEvents CheckerBoardTableAdapter1 As typiconc_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter

    ''' <summary>
    ''' Declared with Dim at class level, these fields are private to the form and keep their values
    ''' for its lifetime. A value stored by one handler stays readable by later handlers until it is
    ''' overwritten.
    ''' </summary>
    Dim CopiedTrop1 As String
    Dim CopiedTrop2 As String
    Dim CopiedTrop3 As String
    Dim CopiedTitular As String
    Dim CopiedKondakion As String
    Dim CopiedAntiphons As String
    Dim CopiedIsodhikon As String
    Dim CopiedTrisagion As String
    Dim CopiedHirmos As String
    Dim CopiedKinonikon As String
    Dim CopiedPostCom As String
    Dim CopiedApolysis As String
    Dim CopiedSpecial As String
    Dim CopiedLiturgy As String

    ''' <summary>
    ''' These fourteen strings follow the same rule: each is Nothing until assigned. Because there
    ''' are as many of them as the fields above, any code that walks both sets in step must keep the
    ''' two counts the same.
    ''' </summary>
    Dim CopiedOrthros As String
    Dim CopiedEpistle As String
    Dim CopiedGospel As String
    ''' <summary>
    ''' The Empty slots run from 1 to 11, while column fields are declared only for Empty4, Empty5,
    ''' Empty6, Empty10 and Empty11.
    ''' </summary>
    Dim CopiedEmpty1 As String
    Dim CopiedEmpty2 As String
    Dim CopiedEmpty3 As String
    Dim CopiedEmpty4 As String
    Dim CopiedEmpty5 As String
    Dim CopiedEmpty6 As String
    Dim CopiedEmpty7 As String
    Dim CopiedEmpty8 As String
    Dim CopiedEmpty9 As String
    Dim CopiedEmpty10 As String
    Dim CopiedEmpty11 As String

End Class

' A stand-in for Microsoft Excel's automation object that writes a real .xlsx through ClosedXML.
Imports ClosedXML.Excel

Namespace Global.Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' What CreateObject("Excel.Application") returns. The VB runtime finds the class by its ProgId.
    ''' </summary>
    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    <System.Runtime.InteropServices.ComVisible(True)>
    Public Class Application
        Private ReadOnly mWorkbooks As New Workbooks()

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return mWorkbooks
            End Get
        End Property

        Public Sub Quit()
            mWorkbooks.CloseAll()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly mBooks As New List(Of Workbook)

        ''' <summary>
        ''' A new workbook has one empty sheet named Sheet1, as in Excel.
        ''' </summary>
        Public Function Add() As Workbook
            Dim book As New Workbook()
            mBooks.Add(book)
            Return book
        End Function

        Friend Sub CloseAll()
            For Each book As Workbook In mBooks
                book.Close()
            Next
            mBooks.Clear()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly mBook As New XLWorkbook()

        Friend Sub New()
            mBook.Worksheets.Add("Sheet1")
        End Sub

        ''' <summary>
        ''' index is the 1-based position of the sheet.
        ''' </summary>
        Public ReadOnly Property Worksheets(Optional ByVal index As Object = 1) As Worksheet
            Get
                Return New Worksheet(mBook.Worksheet(CInt(index)))
            End Get
        End Property

        Public Sub SaveAs(ByVal path As Object)
            mBook.SaveAs(CStr(path))
        End Sub

        Friend Sub Close()
            mBook.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly mSheet As IXLWorksheet

        Friend Sub New(ByVal sheet As IXLWorksheet)
            mSheet = sheet
        End Sub

        ''' <summary>
        ''' Cells(row, col) is one cell (1-based); Cells without arguments is the whole sheet.
        ''' </summary>
        Public ReadOnly Property Cells(Optional ByVal row As Object = Nothing, Optional ByVal col As Object = Nothing) As Range
            Get
                If row Is Nothing Then
                    Return New Range(mSheet, Nothing)
                End If
                Return New Range(mSheet, mSheet.Cell(CInt(row), CInt(col)))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly mSheet As IXLWorksheet
        ' Nothing means the whole sheet.
        Private ReadOnly mCell As IXLCell

        Friend Sub New(ByVal sheet As IXLWorksheet, ByVal cell As IXLCell)
            mSheet = sheet
            mCell = cell
        End Sub

        ''' <summary>
        ''' Only a single cell's value is written.
        ''' </summary>
        Public WriteOnly Property Value() As Object
            Set(ByVal value As Object)
                mCell.Value = XLCellValue.FromObject(value)
            End Set
        End Property

        Public ReadOnly Property Font() As Font
            Get
                Return New Font(If(mCell Is Nothing, mSheet.Style, mCell.Style))
            End Get
        End Property
    End Class

    Public Class Font
        Private ReadOnly mStyle As IXLStyle

        ' Excel's default palette for ColorIndex 1 to 10; entry 0 is unused.
        Private Shared ReadOnly Palette() As XLColor = {
            Nothing, XLColor.FromHtml("#000000"), XLColor.FromHtml("#FFFFFF"), XLColor.FromHtml("#FF0000"),
            XLColor.FromHtml("#00FF00"), XLColor.FromHtml("#0000FF"), XLColor.FromHtml("#FFFF00"),
            XLColor.FromHtml("#FF00FF"), XLColor.FromHtml("#00FFFF"), XLColor.FromHtml("#800000"),
            XLColor.FromHtml("#008000")}

        Friend Sub New(ByVal style As IXLStyle)
            mStyle = style
        End Sub

        Public WriteOnly Property Name() As Object
            Set(ByVal value As Object)
                mStyle.Font.FontName = CStr(value)
            End Set
        End Property

        Public WriteOnly Property Bold() As Object
            Set(ByVal value As Object)
                mStyle.Font.Bold = CBool(value)
            End Set
        End Property

        Public WriteOnly Property Size() As Object
            Set(ByVal value As Object)
                mStyle.Font.FontSize = CDbl(value)
            End Set
        End Property

        ''' <summary>
        ''' 1 = black, 3 = red and the rest of Excel's first ten palette colours; other indexes
        ''' leave the colour unchanged.
        ''' </summary>
        Public WriteOnly Property ColorIndex() As Object
            Set(ByVal value As Object)
                Dim i As Integer = CInt(value)
                If i >= 1 AndAlso i < Palette.Length Then
                    mStyle.Font.FontColor = Palette(i)
                End If
            End Set
        End Property
    End Class

End Namespace

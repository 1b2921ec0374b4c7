' Stand-in for Microsoft Excel's automation object, which this machine lacks: with no COM, CreateObject
' ("Excel.Application") makes this class of the program through its ProgId. It offers only the members
' that DataTools.ExportToExcel and FormatExcelTitleCell call. Save writes the workbook's sheets, with the
' cells as the program set them and bold cells in bold, as SpreadsheetML 2003 XML, which spreadsheet
' programs open as .xls. Fills, alignment, borders, Select and AutoFit are taken and not written.
Imports System.Runtime.InteropServices
Imports System.Xml.Linq

<ProgId("Excel.Application")>
Public Class ExcelApplication
    Public ReadOnly Property Workbooks As New ExcelWorkbooks

    Public Sub Quit()
    End Sub
End Class

Public Class ExcelWorkbooks
    Public Function Add() As ExcelWorkbook
        Return New ExcelWorkbook
    End Function
End Class

Public Class ExcelWorkbook
    Friend ReadOnly Sheets As New List(Of ExcelWorksheet)
    Private FileName As String

    Public Sub New()
        For Each Name As String In {"Sheet1", "Sheet2", "Sheet3"}
            Sheets.Add(New ExcelWorksheet(Me, Name))
        Next
    End Sub

    Public Function Worksheets(ByVal Name As String) As ExcelWorksheet
        Return Sheets.Find(Function(Sheet) Sheet.Name = Name)
    End Function

    Public Sub SaveAs(ByVal FileName As String)
        Me.FileName = FileName
        Save()
    End Sub

    Public Sub Save()
        Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
        Dim Book As New XElement(ss + "Workbook", New XAttribute(XNamespace.Xmlns + "ss", ss),
            New XElement(ss + "Styles", New XElement(ss + "Style", New XAttribute(ss + "ID", "Bold"),
                New XElement(ss + "Font", New XAttribute(ss + "Bold", 1)))))
        For Each Sheet As ExcelWorksheet In Sheets
            Dim Table As New XElement(ss + "Table")
            For Each Row In Sheet.Rows
                Dim RowElement As New XElement(ss + "Row", New XAttribute(ss + "Index", Row.Key))
                For Each Cell In Row.Value
                    Dim CellElement As New XElement(ss + "Cell", New XAttribute(ss + "Index", Cell.Key))
                    If Cell.Value.Font.Bold Then CellElement.Add(New XAttribute(ss + "StyleID", "Bold"))
                    If Not IsNothing(Cell.Value.Value) AndAlso Not IsDBNull(Cell.Value.Value) Then
                        CellElement.Add(New XElement(ss + "Data", New XAttribute(ss + "Type", If(IsNumeric(Cell.Value.Value) AndAlso Not TypeOf Cell.Value.Value Is String, "Number", "String")), Cell.Value.Value))
                    End If
                    RowElement.Add(CellElement)
                Next
                Table.Add(RowElement)
            Next
            Book.Add(New XElement(ss + "Worksheet", New XAttribute(ss + "Name", Sheet.Name), Table))
        Next
        Dim Document As New XDocument(New XProcessingInstruction("mso-application", "progid=""Excel.Sheet"""), Book)
        Document.Save(FileName)
    End Sub
End Class

Public Class ExcelWorksheet
    Public Property Name As String
    Friend ReadOnly Rows As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, ExcelRange))
    Private ReadOnly Book As ExcelWorkbook

    Friend Sub New(ByVal Book As ExcelWorkbook, ByVal Name As String)
        Me.Book = Book
        Me.Name = Name
    End Sub

    Public Sub Delete()
        Book.Sheets.Remove(Me)
    End Sub

    ''' <summary>
    ''' With a row and a column, the cell there, whose value a set replaces; with neither, all cells.
    ''' </summary>
    Public Property Cells(Optional ByVal Row As Integer = 0, Optional ByVal Column As Integer = 0) As Object
        Get
            If Row = 0 Then Return New ExcelRange
            If Not Rows.ContainsKey(Row) Then Rows.Add(Row, New SortedDictionary(Of Integer, ExcelRange))
            If Not Rows(Row).ContainsKey(Column) Then Rows(Row).Add(Column, New ExcelRange)
            Return Rows(Row)(Column)
        End Get
        Set(ByVal Value As Object)
            Cells(Row, Column).Value = Value
        End Set
    End Property
End Class

Public Class ExcelRange
    Public Property Value As Object
    Public ReadOnly Property Font As New ExcelFormat
    Public ReadOnly Property Interior As New ExcelFormat
    Public Property HorizontalAlignment As Integer

    Public Function Borders(ByVal Index As Integer) As ExcelFormat
        Return New ExcelFormat
    End Function

    Public ReadOnly Property EntireColumn As ExcelRange
        Get
            Return Me
        End Get
    End Property

    Public Sub [Select]()
    End Sub

    Public Sub AutoFit()
    End Sub
End Class

''' <summary>
''' The font, fill or border of a range: Bold is written, the others are taken.
''' </summary>
Public Class ExcelFormat
    Public Property Bold As Boolean
    Public Property ColorIndex As Integer
    Public Property LineStyle As Integer
    Public Property Weight As Integer
End Class

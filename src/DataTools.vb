Imports System.IO
Imports System.Drawing.Printing

Module DataTools
  Public pageWidth As Integer
  Public pageHeight As Integer
  Public PageSetupDialog1 As PageSetupDialog
  Private WithEvents PrintDocument1 As PrintDocument
  Public PrintDialog1 As PrintDialog

  Public Grid As DataGridView
  ''' <summary>
  ''' Record is the index of the row now being printed. It outlives each PrintPage call, so the next
  ''' page carries on from it, and it goes back to 0 when the report ends.
  ''' </summary>
  Public Record As Long = 0
  Public Title As String
  ''' <summary>
  ''' With 1, the grid's last row, the blank new-row line, is left out of the report.
  ''' </summary>
  Public oRW As Integer = 0

  Sub PrintMe(ByVal PassGrid As DataGridView, _
              ByVal TitleText As String, _
              Optional ByVal RW As Boolean = True _
                                                    )
    Grid = PassGrid 'Set the DataGridView
    Title = TitleText   'Set the Title text
    Record = 0  'Start at the first row, even after a report that did not finish
    If RW Then
      oRW = 1  'Set total rows including RowHeader
    Else
      oRW = 0
    End If

    PageSetupDialog1 = New PageSetupDialog
    PrintDocument1 = New PrintDocument
    PrintDialog1 = New PrintDialog

    PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
    PageSetupDialog1.AllowOrientation = True

    Try
      ' The Try covers only the setup dialog, which throws InvalidPrinterException when no printer
      ' is installed.
      If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
        PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
      Else
        Exit Sub
      End If
    Catch ex As System.Drawing.Printing.InvalidPrinterException
      MsgBox("There are no printers installed")
      Exit Sub
    Catch ee As Exception
      MsgBox(ee.Message)
      Exit Sub
    End Try

    With PrintDocument1.DefaultPageSettings
      ' PaperSize keeps its portrait sizes when Landscape is set, so the printable width is taken
      ' from the other axis. Letter paper (850 x 1100) with 100 margins gives 650 portrait and 900
      ' landscape.
      pageWidth = .PaperSize.Width - (.Margins.Left + .Margins.Right)
      If PrintDocument1.DefaultPageSettings.Landscape Then
        pageWidth = .PaperSize.Height - (.Margins.Top + .Margins.Bottom)
      End If
    End With
    PrintDialog1.Document = PrintDocument1
    If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
    PrintDocument1.Print()

  End Sub


  Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
    Dim i, j, iCol As Integer
    Dim ColTwipY, FirstColTwipY, HdrTwipY As Integer
    Dim xPos As Double
    Dim iTotalWidth As Integer
    Dim fnt As Font = Grid.Font   'Use the DGV font for the report

    Dim Xmargin As Object = PrintDocument1.DefaultPageSettings.Margins.Left 'Set The Margins
    Dim Ymargin As Integer = PrintDocument1.DefaultPageSettings.Margins.Top

    ' Every row is drawn at the first row's height.
    ColTwipY = Grid.Rows(0).Height 'Set the Twips height for each row
    'Set Paper Height in Twips for Portrait
    Dim pageHeight As Integer
    With PrintDocument1.DefaultPageSettings
      ' This local pageHeight hides the module field and is worked out again on each page, with
      ' the axes swapped for landscape as in PrintMe.
      pageHeight = .PaperSize.Height - (.Margins.Top + .Margins.Bottom)
    End With
    'Adjust for Landscape
    If PrintDocument1.DefaultPageSettings.Landscape Then
      With PrintDocument1.DefaultPageSettings
        pageHeight = .PaperSize.Width - (.Margins.Left + .Margins.Right)
      End With
    End If

    'set the Total twips width for the lines for the number of columns
    iTotalWidth = 0
    ' Text starts a fifth of a row below each ruled line, so a 22-unit row gives a 4-unit offset.
    HdrTwipY = CInt(ColTwipY / 5)  'Give bottom space for our multiline headers

    Dim printFont As New Font(fnt.Name, fnt.Size + 4, FontStyle.Bold) 'Set a special font for the Report Title and Add 4 to the default size

    e.Graphics.DrawString(Title, printFont, Brushes.Black, Xmargin, Ymargin) 'use the Title for the report and set the start X & Y
    printFont.Dispose()
    ' Moves the table down 50 units so the header row sits below the title.
    Ymargin += 50 'Fine tune the start of each row.

    ' Print the columns
    xPos = Xmargin
    For i = 0 To (Grid.Columns.Count - 1)
      e.Graphics.DrawString(Grid.Columns(i).HeaderText, fnt, Brushes.Black, xPos, Ymargin + HdrTwipY)
      ' The 1.2 column scale is used again for the total width and for the cell and rule
      ' positions. All of these must use the same factor or the text and lines will not line up.
      xPos += Grid.Columns(i).Width * 1.2  'Adjust the XPosition of the row cell
      iTotalWidth += Grid.Columns(i).Width * 1.2
    Next
    'Draw the header lines
    e.Graphics.DrawLine(Pens.Black, Xmargin, Ymargin, Xmargin + iTotalWidth, Ymargin)
    ' Holds the top of the table, where the vertical column lines start.
    FirstColTwipY = Ymargin  'Keep the top of the table for the column lines
    'Draw the second begin Lines
    Ymargin = Ymargin + ColTwipY
    e.Graphics.DrawLine(Pens.Black, Xmargin, Ymargin, Xmargin + iTotalWidth, Ymargin)

    Dim CellX As Object

    ' A page break exits before Record is advanced, so each later page first steps past the row
    ' that ended the last page.
    If Not Record = 0 Then
      Record += 1
    End If

    For Each myRow As DataGridViewRow In Grid.Rows  'Grab the next row
      ' The row comes from Record, not from the loop variable, so each page goes on from where the
      ' last one stopped. The loop only limits how many rows one page can take.
      myRow = Grid.Rows(CInt(Record))
      CellX = Xmargin  'Move to the left most column to print the column data
      For iCol = 0 To (Grid.Columns.Count - 1)
        If Not IsDBNull(myRow.Cells(iCol).Value) Then
          e.Graphics.DrawString(CStr(myRow.Cells(iCol).Value), fnt, _
                            Brushes.Black, CellX, Ymargin + HdrTwipY)
        End If
        CellX += (Grid.Columns(iCol).Width * 1.2) 'Adjust column start
      Next

      'Print the columns line
      e.Graphics.DrawLine(Pens.Black, Xmargin, Ymargin, Xmargin + iTotalWidth, Ymargin)

      Ymargin = Ymargin + ColTwipY

      If Ymargin >= pageHeight AndAlso Record < Grid.Rows.Count - (1 + oRW) Then
        'Now print the Page Break columns
        Dim LastColTwipY As Integer
        Dim ColLineX As Integer
        LastColTwipY = Ymargin
        'Draw the left line
        e.Graphics.DrawLine(Pens.Black, Xmargin, FirstColTwipY, Xmargin, LastColTwipY)
        'Set the Left to Right Start
        ColLineX = Xmargin
        'Draw the columns
        For j = 0 To (Grid.Columns.Count - 1)
          ColLineX += (Grid.Columns(j).Width * 1.2)
          e.Graphics.DrawLine(Pens.Black, ColLineX, FirstColTwipY, ColLineX, LastColTwipY)
        Next
        'Draw the bottom footer line
        e.Graphics.DrawLine(Pens.Black, Xmargin, LastColTwipY, Xmargin + iTotalWidth, LastColTwipY)

        ' This page is finished. PrintPage runs again for the next one and reads Record.
        e.HasMorePages = True
        Exit Sub
      End If
      'Go to the next row until done
      If Record < Grid.Rows.Count - (1 + oRW) Then
        Record += 1
      Else
        '.. When done, set the page break Columns, set the ending Lines and Exit printing
        'Draw the end of the report line
        e.Graphics.DrawLine(Pens.Black, Xmargin, Ymargin, Xmargin + iTotalWidth, Ymargin)

        'Now set the page break Columns
        Dim LastColTwipY As Integer
        Dim ColLineX As Integer
        LastColTwipY = Ymargin
        'Draw the left line
        e.Graphics.DrawLine(Pens.Black, Xmargin, FirstColTwipY, Xmargin, LastColTwipY)
        'Set the Left to Right Start
        ColLineX = Xmargin
        'Draw the columns
        For j = 0 To (Grid.Columns.Count - 1)
          ColLineX += (Grid.Columns(j).Width * 1.2)
          e.Graphics.DrawLine(Pens.Black, ColLineX, FirstColTwipY, ColLineX, LastColTwipY)
        Next

        ' Record is reset so the next PrintMe starts again at the first row.
        PageSetupDialog1.Dispose()
        PrintDialog1.Dispose()
        PrintDocument1.Dispose()
        Record = 0
        Exit Sub
      End If
    Next
    e.HasMorePages = False

  End Sub
  'Export the report to a delimited textfile

  Sub ExportToText(ByVal Grid As DataGridView, _
  ByVal Delimiter As Char)
    Dim i, idx As Integer
    Dim fileName As String = ""
    Dim line As String = ""
    Dim FileOut As StreamWriter
    Dim SaveDialog As New SaveFileDialog
    Dim myRow As DataGridViewRow

    SaveDialog.AddExtension = True
    SaveDialog.Filter = "Text|*.txt"
    SaveDialog.DefaultExt = ".txt"

    If SaveDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
      Exit Sub
    End If
    fileName = SaveDialog.FileName
    ' Encoding.Unicode writes UTF-16 text with a byte order mark.
    FileOut = New System.IO.StreamWriter(fileName, False, System.Text.Encoding.Unicode)
    ' The header line reads column 0, so the grid needs at least one column.
    line = Grid.Columns(0).HeaderText  'Set the Column Name for the First Column
    For i = 1 To (Grid.Columns.Count - 1)
      'Add the Delimiter and next column name
      line = line + Delimiter + (Grid.Columns(i).HeaderText)
    Next
    FileOut.WriteLine(line)  'Write out the Header Column Line 
    For Each myRow In Grid.Rows    'Next row record 
      If myRow.IsNewRow Then Exit For 'The blank new-row line holds no record
      line = "" & myRow.Cells(0).Value 'Get the first cell
      For idx = 1 To (Grid.Columns.Count - 1)   'Add the Delimiter and next record
        line = line + Delimiter & myRow.Cells(idx).Value
      Next
      FileOut.WriteLine(line)  'Write out the record
    Next
    FileOut.Close()
    FileOut.Dispose()
    SaveDialog.Dispose()
  End Sub

  Sub ExportToExcel(ByVal Grid As DataGridView)
    Dim row As DataGridViewRow
    Dim xlApp As Object
    Dim xlBook As Object
    Dim xlSheet1, xlSheet2, xlSheet3 As Object
    Dim SaveDialog As New SaveFileDialog
    Dim col, xrow As Integer
    Dim fileName As String = ""

    SaveDialog.AddExtension = True
    SaveDialog.Filter = "Excel|*.xls"
    SaveDialog.DefaultExt = ".xls"

    If SaveDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
      Exit Sub
    End If
    fileName = SaveDialog.FileName
    'Create an Instance of Excel
    xlApp = CreateObject("Excel.Application")
    xlBook = xlApp.Workbooks.Add()  'Create a new Workbook

    ' Saving now fixes the file name, so the later Save writes to it.
    xlBook.SaveAs(fileName)

    'Grab the three Sheets
    xlSheet1 = xlBook.Worksheets("Sheet1")
    xlSheet2 = xlBook.Worksheets("Sheet2")
    xlSheet3 = xlBook.Worksheets("Sheet3")
    'Name the Worksheet
    xlSheet1.Name = "Data"
    'Delete unwanted Worksheets, we want just one
    xlSheet2.Delete() 'Remove Sheet2
    xlSheet3.Delete() 'Remove Sheet3
    'Get the Column header line
    col = 1
    ' Row 1 holds the headers. Excel cells count from 1, so grid column idx - 1 goes to cell idx.
    xrow = 2
    'Set the Column Header Line
    For idx = 1 To Grid.Columns.Count
      xlSheet1.Cells(1, idx) = Grid.Columns(idx - 1).HeaderText
      FormatExcelTitleCell(xlSheet1.Cells(1, idx))
    Next

    For Each row In Grid.Rows
      If row.IsNewRow Then Exit For
      For col = 1 To Grid.Columns.Count
        xlSheet1.Cells(xrow, col) = row.Cells(col - 1).Value
      Next
      xrow += 1
    Next
    xlSheet1.Cells.Select()
    xlSheet1.Cells.EntireColumn.AutoFit()
    xlBook.Save()
    xlApp.Quit()
    If Not xlSheet1 Is Nothing Then xlSheet1 = Nothing
    If Not xlSheet2 Is Nothing Then xlSheet2 = Nothing
    If Not xlSheet3 Is Nothing Then xlSheet3 = Nothing
    If Not xlBook Is Nothing Then xlBook = Nothing
    If Not xlApp Is Nothing Then xlApp = Nothing

  End Sub
  'Change the Default font, background, alignment and borders 
  Sub FormatExcelTitleCell(ByVal Range As Object)

    Range.Font.Bold = True
    ' 15 is grey in the default palette, and -4108 centres the text.
    Range.Interior.ColorIndex = 15
    Range.HorizontalAlignment = -4108
    ' Borders 7 to 10 are the left, top, bottom and right edges. Each gets a thin continuous line
    ' in the automatic colour.
    Range.Borders(7).LineStyle = 1
    Range.Borders(7).Weight = 2
    Range.Borders(7).ColorIndex = -4105
    Range.Borders(8).LineStyle = 1
    Range.Borders(8).Weight = 2
    Range.Borders(8).ColorIndex = -4105
    Range.Borders(9).LineStyle = 1
    Range.Borders(9).Weight = 2
    Range.Borders(9).ColorIndex = -4105
    Range.Borders(10).LineStyle = 1
    Range.Borders(10).Weight = 2
    Range.Borders(10).ColorIndex = -4105
  End Sub


End Module

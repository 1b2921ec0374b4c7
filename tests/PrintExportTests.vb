Imports System.Text.RegularExpressions
Imports System.Xml.Linq

''' <summary>
''' Printing and exporting the grid of the tab that is showing, printing the invoice form, and the
''' paging of DataTools.PrintMe. Printing goes to the PDF queue of stubs/printer.sh.
''' </summary>
Public Class PrintExportTests
    Inherits ProgramTest

    <Test>
    Public Sub PrintPrintsTheShownGrid()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.TabControl1.SelectedTab = Main.Items
        Answer(Accept, Accept)
        Dim Pages = Printed(Sub() Main.ButtonPrint.PerformClick())
        Assert.That(Pages(0), Does.Contain("Items").And.Contains("Description").And.Contains("Widget"))
    End Sub

    <Test>
    Public Sub PrintMeGoesOnFromPageToPage()
        Dim Report As New Form
        Dim Grid As New DataGridView With {.Dock = DockStyle.Fill}
        Grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "Name", .HeaderText = "Name", .CellTemplate = New NewRowLineCell})
        For Number = 1 To 60
            Grid.Rows.Add("Row" & Number)
        Next
        Report.Controls.Add(Grid)
        Report.Show()
        Answer(AddressOf WidenBottomMargin, Accept)
        Dim Pages = Printed(Sub() DebtCollectionManager.DataTools.PrintMe(Grid, "Report", True))
        Dim Rows = RowNumbers(Pages)
        Assert.That(Rows.Where(Function(Page) Page.Count > 0).Count(), [Is].GreaterThan(1))
        Assert.That(Rows.SelectMany(Function(Page) Page), [Is].EqualTo(Enumerable.Range(1, 60)))
        Assert.That(Pages, Has.None.Contains("NewRowLine"))
        Assert.That(DebtCollectionManager.DataTools.Record, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub PrintMeEndsOnThePageThatTheLastRowFills()
        Dim Report As New Form
        Dim Grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False}
        Grid.Columns.Add("Name", "Name")
        Grid.Rows.Add("Row1")
        Report.Controls.Add(Grid)
        Report.Show()
        Dim Count As Integer
        Answer(Sub(PageSetup)
                   WidenBottomMargin(PageSetup)
                   ' PrintPage ends a page once a row reaches the page height; the title, its 50 units and
                   ' the header row come first. Two pages of rows make the last row fill the second page.
                   With DebtCollectionManager.DataTools.PageSetupDialog1.PageSettings
                       Dim Height = Grid.Rows(0).Height
                       Count = 2 * CInt(Math.Ceiling((.PaperSize.Height - .Margins.Bottom - 2 * .Margins.Top - 50 - Height) / Height))
                   End With
                   For Number = 2 To Count
                       Grid.Rows.Add("Row" & Number)
                   Next
               End Sub, Accept)
        Dim Pages = Printed(Sub() DebtCollectionManager.DataTools.PrintMe(Grid, "Report", Grid.AllowUserToAddRows))
        Dim Rows = RowNumbers(Pages)
        Assert.That(Pages.Where(Function(Page) Page.Contains("Report")).Count(), [Is].EqualTo(2))
        Assert.That(Rows.SelectMany(Function(Page) Page), [Is].EqualTo(Enumerable.Range(1, Count)))
        Assert.That(DebtCollectionManager.DataTools.Record, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ExportToTextWritesTheHeaderAndARowPerLine()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.TabControl1.SelectedTab = Main.Items
        Answer(SaveAs(Path.GetFullPath("items.txt")))
        Main.ButtonExportText.PerformClick()
        Assert.That(File.ReadAllLines("items.txt"), [Is].EqualTo({"ItemNum,Description,Quantity,Cost,Price", "1,Widget,3,2,5"}))
        ' A database null in the first column is written as an empty value.
        Dim Table As New DataTable
        Table.Columns.Add("Caller")
        Table.Columns.Add("Remarks")
        Table.Rows.Add(DBNull.Value, "Left a message")
        Dim Grid As New DataGridView With {.DataSource = Table, .AllowUserToAddRows = False}
        Main.Items.Controls.Add(Grid)
        Answer(SaveAs(Path.GetFullPath("calls.txt")))
        DebtCollectionManager.DataTools.ExportToText(Grid, ","c)
        Assert.That(File.ReadAllLines("calls.txt"), [Is].EqualTo({"Caller,Remarks", ",Left a message"}))
    End Sub

    <Test>
    Public Sub ExportToTextCancelledWritesNothing()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Answer(Cancel)
        Main.ButtonExportText.PerformClick()
        Assert.That(Directory.GetFiles(".", "*.txt"), [Is].Empty)
    End Sub

    <Test>
    Public Sub ExportToExcelWritesAWorkbookOfTheGrid()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.TabControl1.SelectedTab = Main.Items
        Answer(SaveAs(Path.GetFullPath("items.xls")))
        Main.ButtonExportExcel.PerformClick()
        Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
        Dim Sheets = XDocument.Load("items.xls").Descendants(ss + "Worksheet").ToList()
        Assert.That(Sheets.Select(Function(Sheet) Sheet.Attribute(ss + "Name").Value), [Is].EqualTo({"Data"}))
        Dim Rows = Sheets(0).Descendants(ss + "Row").Select(Function(Row) Row.Elements(ss + "Cell").Select(Function(Cell) Cell.Value).ToArray()).ToArray()
        Assert.That(Rows, [Is].EqualTo({New String() {"ItemNum", "Description", "Quantity", "Cost", "Price"}, New String() {"1", "Widget", "3", "2", "5"}}))
        Assert.That(Sheets(0).Descendants(ss + "Row").First().Elements().All(Function(Cell) Cell.Attribute(ss + "StyleID")?.Value = "Bold"))
    End Sub

    <Test>
    Public Sub InvoicePrintPrintsTheInvoiceForm()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.DataGridViewInvoice.CurrentCell = Main.DataGridViewInvoice.Rows(1).Cells(0)
        Main.ToolStripButtonView.PerformClick()
        ' The form printed is the invoice, not the active window, and the clipboard keeps its text.
        Main.Activate()
        Clipboard.SetText("Invoice")
        Answer(Accept, Accept)
        Dim Pdf = PrintedPdf(Sub() Forms.Invoice.ButtonPrint.PerformClick())
        Assert.That(Messages, [Is].Empty)
        Assert.That(Clipboard.GetText(), [Is].EqualTo("Invoice"))
        Using Images = Process.Start(New ProcessStartInfo("pdfimages", "-list """ & Pdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.That(Images.StandardOutput.ReadToEnd(), Does.Match("image +" & Forms.Invoice.Width & " +" & Forms.Invoice.Height & " "))
        End Using
    End Sub

    ''' <summary>
    ''' A cell that shows "NewRowLine" on the grid's new-row line, so a report that prints that line shows it.
    ''' </summary>
    Private Class NewRowLineCell
        Inherits DataGridViewTextBoxCell

        Public Overrides ReadOnly Property DefaultNewRowValue As Object
            Get
                Return "NewRowLine"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Triples the bottom margin in Page Setup and accepts it. Mono's renderer places printed text at
    ''' a point per unit where lines take a hundredth of an inch, so text below 72% of the page is
    ''' lost; a bottom margin of three inches keeps the report's text on the page.
    ''' </summary>
    Private Sub WidenBottomMargin(ByVal PageSetup As Form)
        Dim Bottom = PageSetup.Controls.Find("textbox_bottom", True).Single()
        Bottom.Text = CStr(CDbl(Bottom.Text) * 3)
        PageSetup.AcceptButton.PerformClick()
    End Sub

    ''' <summary>
    ''' The numbers of the rows "Row1", "Row2"... that each page shows, in order.
    ''' </summary>
    Private Function RowNumbers(ByVal Pages As String()) As List(Of List(Of Integer))
        Return Pages.Select(Function(Page) Regex.Matches(Page, "Row(\d+)").Cast(Of Match)().Select(Function(Found) CInt(Found.Groups(1).Value)).ToList()).ToList()
    End Function

    ''' <summary>
    ''' Runs Print and returns the text of each page of the PDF that the PDF queue makes of it.
    ''' </summary>
    Private Function Printed(ByVal Print As Action) As String()
        Using Reader = Process.Start(New ProcessStartInfo("pdftotext", """" & PrintedPdf(Print) & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return Reader.StandardOutput.ReadToEnd().Split(ChrW(12))
        End Using
    End Function

    ''' <summary>
    ''' Runs Print and returns the path of the PDF that the PDF queue makes of it.
    ''' </summary>
    Private Function PrintedPdf(ByVal Print As Action) As String
        Dim Folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Before = If(Directory.Exists(Folder), Directory.GetFiles(Folder), New String() {})
        Print()
        Dim Watch = Stopwatch.StartNew()
        Dim Pdf As String = Nothing
        Do While Pdf Is Nothing AndAlso Watch.Elapsed.TotalSeconds < 60
            Threading.Thread.Sleep(500)
            If Directory.Exists(Folder) Then Pdf = Directory.GetFiles(Folder).Except(Before).FirstOrDefault()
        Loop
        Assert.That(Pdf, [Is].Not.Null, "no PDF from the PDF queue")
        WaitForFile(Pdf)
        Return Pdf
    End Function
End Class

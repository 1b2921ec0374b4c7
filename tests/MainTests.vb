''' <summary>
''' Jobs of the Main window: start, choosing a company and a customer, editing and saving, the grids,
''' help and close; and the rules of UpdateAll and DateDiff that they rest on.
''' </summary>
Public Class MainTests
    Inherits ProgramTest

    <Test>
    Public Sub StartOpensMainAndLoadsTheCompanies()
        AddSampleData()
        Dim Loaded As String = Nothing
        Dim Check As New Timer With {.Interval = 200}
        ' MyApplication.Main runs the program's message loop, so Main can only be inspected from
        ' this timer on that loop. The timer waits for Main to show, records the chosen company
        ' and the item count, then disposes Main so that MyApplication.Main returns.
        AddHandler Check.Tick, Sub()
                                   If Not Forms.Main.Visible Then Return
                                   Check.Stop()
                                   Loaded = Forms.Main.ComboBoxCompany.Text & "/" & Forms.Main.DataSet.Item.Count
                                   Forms.Main.Dispose()
                               End Sub
        Check.Start()
        ' Acme is the first company and Widget the only item, hence Acme/1.
        DebtCollectionManager.My.MyApplication.Main(New String() {})
        Assert.That(Loaded, [Is].EqualTo("Acme/1"))
    End Sub

    <Test>
    Public Sub SetListsTheChosenCompanysCustomers()
        AddSampleData()
        Dim Main = ShowMain("Globex")
        ' Globex has only Bob, so the list holds one name and he is chosen.
        Assert.That(Main.ComboBoxCustomer.Items.Count, [Is].EqualTo(1))
        Assert.That(Main.ComboBoxCustomer.Text, [Is].EqualTo("Bob"))
    End Sub

    <Test>
    Public Sub SelectShowsTheCustomerAndBalances()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Assert.That(Main.CustomerName.Text, [Is].EqualTo("Alice"))
        Assert.That(Main.City.Text, [Is].EqualTo("Springfield"))
        Assert.That(Main.CreditLimit.Text, [Is].EqualTo("1000"))
        Assert.That(Main.DataGridViewInvoice.Rows.Count, [Is].EqualTo(2))
        Assert.That(Main.DataGridViewPayment.Rows.Count, [Is].EqualTo(1))
        Assert.That(Main.DataGridViewCallLog.Rows.Count, [Is].EqualTo(1))
        ' Balance sums Alice's open invoices, 100 and 50. Only invoice 1, due 40 days ago, is more
        ' than 30 days past due, and it also adds one 30 Days Past Due row for her.
        Assert.That({Main.Balance.Text, Main.Balance30.Text, Main.Balance60.Text, Main.Balance90.Text}, [Is].EqualTo({"150", "100", "0", "0"}))
        Assert.That(Main.DataSet.ActionRequired.Select("Type = '30 Days Past Due' AND CustomerNum = 1").Length, [Is].EqualTo(1))
        ' A box whose column is empty for the next customer is cleared.
        Execute("UPDATE Customer SET City = NULL WHERE Name = 'Ann'")
        ShowMain("Acme", "Ann")
        Assert.That(Main.CustomerName.Text, [Is].EqualTo("Ann"))
        Assert.That(Main.City.Text, [Is].EqualTo(""))
    End Sub

    <Test>
    Public Sub SelectWithNoCustomerAsksForACompany()
        AddSampleData()
        ' With no company chosen, Select shows a message asking for one.
        ShowMain().ButtonSelect.PerformClick()
        Assert.That(Messages, [Is].EqualTo({"Please Select a Company"}))
    End Sub

    <Test>
    Public Sub UpdateCustomerSavesTheBoxes()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.City.Text = "Capital City"
        Main.Button2Update.PerformClick()
        Assert.That(Execute("SELECT City FROM Customer WHERE CustomerNum = 1"), [Is].EqualTo("Capital City"))
        ' An empty number box keeps the column empty.
        Execute("UPDATE Customer SET CreditLimit = NULL WHERE Name = 'Ann'")
        ShowMain("Acme", "Ann")
        Main.City.Text = "Ogden"
        Main.Button2Update.PerformClick()
        ' ifnull shows none only for a NULL CreditLimit, so a box saved as an empty string or as
        ' zero would fail this check.
        Assert.That(Execute("SELECT City || '/' || ifnull(CreditLimit, 'none') FROM Customer WHERE Name = 'Ann'"), [Is].EqualTo("Ogden/none"))
    End Sub

    <Test>
    Public Sub UpdateCustomerRefusesNoCustomerAndLettersInCreditLimit()
        AddSampleData()
        Dim Main = ShowMain("Acme")
        Main.Button2Update.PerformClick()
        ' A chosen company with no chosen customer gets the same request for a company.
        Assert.That(Messages, [Is].EqualTo({"Please Select a Company"}))
        ShowMain(Nothing, "Alice")
        ' Answer with no replies clears that message before the next one is kept.
        Answer()
        Main.CreditLimit.Text = "lots"
        Main.Button2Update.PerformClick()
        Assert.That(Messages, [Is].EqualTo({"Invalid or Missing Information"}))
        ' The refused update leaves Alice's CreditLimit at the sample's 1000.
        Assert.That(Execute("SELECT CreditLimit FROM Customer WHERE CustomerNum = 1"), [Is].EqualTo(1000))
    End Sub

    <Test>
    Public Sub SaveAllSavesTheGridsAndReloads()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.DataGridViewInvoice.Rows(0).Cells("GrandTotalDataGridViewTextBoxColumn").Value = 120
        Main.ButtonUpdate.PerformClick()
        Assert.That(Execute("SELECT GrandTotal FROM Invoice WHERE InvoiceNum = 1"), [Is].EqualTo(120))
        ' Raising invoice 1 from 100 to 120 and saving must reload the balance: 120 plus invoice
        ' 2's 50 gives 170.
        Assert.That(Main.Balance.Text, [Is].EqualTo("170"))
    End Sub

    <Test>
    Public Sub GridsAddEditAndDeleteRows()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.BindingNavigatorAddNewItem1.PerformClick()
        ' Alice's two invoices are rows 0 and 1, so the navigator's new row is row 2.
        Dim NewRow = Main.DataGridViewInvoice.Rows(2)
        Main.DataGridViewInvoice.CurrentCell = NewRow.Cells(1)
        NewRow.Cells("CustomerNumDataGridViewTextBoxColumn1").Value = 1
        NewRow.Cells("DueDateDataGridViewTextBoxColumn1").Value = Today
        NewRow.Cells("GrandTotalDataGridViewTextBoxColumn").Value = 30
        Main.TabControl1.SelectedTab = Main.CallLog
        Main.BindingNavigatorCallLog.DeleteItem.PerformClick()
        Main.TabControl1.SelectedTab = Main.Items
        Main.DataGridViewItems.Rows(0).Cells("Price").Value = 6
        Main.ButtonUpdate.PerformClick()
        ' The database already holds invoices 1 to 3, so the new one must be saved as 4.
        Assert.That(Execute("SELECT GrandTotal FROM Invoice WHERE InvoiceNum = 4 AND CustomerNum = 1"), [Is].EqualTo(30))
        Assert.That(Execute("SELECT COUNT(*) FROM CallLog"), [Is].EqualTo(0))
        Assert.That(Execute("SELECT Price FROM Item"), [Is].EqualTo(6))
        ' After the reload the grid shows Alice's two invoices and the new one.
        Assert.That(Main.DataGridViewInvoice.Rows.Count, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub HelpOpensTheHelpPage()
        Dim Opened = Path.GetFullPath("opened-urls.txt")
        Environment.SetEnvironmentVariable("OPENED_URLS", Opened)
        ShowMain().ButtonHelp.PerformClick()
        ' The file named in OPENED_URLS must hold the help page's address as its one line and
        ' nothing else.
        Assert.That(WaitForFile(Opened), [Is].EqualTo("http://www.vendor.example/software/help.html" & vbLf))
    End Sub

    <Test>
    Public Sub CloseSavesAndOpensTheVendorsPage()
        AddSampleData()
        Dim Opened = Path.GetFullPath("opened-urls.txt")
        Environment.SetEnvironmentVariable("OPENED_URLS", Opened)
        Dim Main = ShowMain("Acme", "Alice")
        Main.DataGridViewInvoice.Rows(1).Cells("RemarksDataGridViewTextBoxColumn").Value = "Call back"
        Main.ButtonClose.PerformClick()
        ' Close must save the edited remark without Update being pressed, close or hide Main, open
        ' the vendor's page and show no message box.
        Assert.That(Main.IsDisposed Or Not Main.Visible)
        Assert.That(Execute("SELECT Remarks FROM Invoice WHERE InvoiceNum = 2"), [Is].EqualTo("Call back"))
        Assert.That(WaitForFile(Opened), [Is].EqualTo("http://www.vendor.example" & vbLf))
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test>
    Public Sub UpdateAllSumsPastDueOpenInvoicesCumulatively()
        Execute("INSERT INTO Company (Name) VALUES ('Acme')")
        Execute("INSERT INTO Customer (CompanyNum, Name) VALUES (1, 'Alice')")
        AddInvoice(1, Today.AddDays(-95), 100, "No")
        AddInvoice(1, Today.AddDays(-65), 3, DBNull.Value)
        AddInvoice(1, Today.AddDays(-40), 20, "No")
        AddInvoice(1, Today.AddDays(-30), 7, "No")
        AddInvoice(1, Today.AddDays(-100), 1000, "Yes")
        Dim Main = ShowMain("Acme", "Alice")
        ' The paid 1000 is left out and the null-Paid 3 counts as open, so Balance is
        ' 100+3+20+7=130. Each older band adds to the next: Balance30 is 123, which leaves out the
        ' invoice exactly 30 days overdue, Balance60 is 103 and Balance90 is 100.
        Assert.That({Main.Balance.Text, Main.Balance30.Text, Main.Balance60.Text, Main.Balance90.Text}, [Is].EqualTo({"130", "123", "103", "100"}))
        Dim Types = Main.DataSet.ActionRequired.Select("", "Type").Select(Function(Row) Row.Item("Type")).ToArray()
        ' Each open invoice adds one row per band it has passed. The 100, 3 and 20 give three 30
        ' Days rows, the 100 and 3 give two 60 Days rows, and the 100 alone gives one 90 Days row.
        Assert.That(Types, [Is].EqualTo({"30 Days Past Due", "30 Days Past Due", "30 Days Past Due", "60 Days Past Due", "60 Days Past Due", "90 Days Past Due"}))
        ' A null Paid is read as No in the DataSet and saved as No.
        Assert.That(Main.DataSet.Invoice.FindByInvoiceNum(2).Paid, [Is].EqualTo("No"))
        Main.ButtonUpdate.PerformClick()
        Assert.That(Execute("SELECT Paid FROM Invoice WHERE InvoiceNum = 2"), [Is].EqualTo("No"))
        Assert.That(Execute("SELECT COUNT(*) FROM ActionRequired WHERE CustomerNum = 1"), [Is].EqualTo(6))
        ' Saving and reloading again adds none of the same day's rows a second time.
        Main.ButtonUpdate.PerformClick()
        Assert.That(Execute("SELECT COUNT(*) FROM ActionRequired WHERE CustomerNum = 1"), [Is].EqualTo(6))
        Assert.That(Main.DataSet.ActionRequired.Count, [Is].EqualTo(6))
    End Sub

    <Test>
    Public Sub DateDiffCountsWholeDays()
        Dim Main = Forms.Main
        ' The result is the first date minus the second, cut to whole days toward zero: 44 days 3
        ' hours gives 44, 9 hours gives 0, and minus 3 days 6 hours gives -3 rather than -4.
        Assert.That(Main.DateDiff(#1/1/2026#, #11/17/2025 9:00:00 PM#), [Is].EqualTo(44))
        Assert.That(Main.DateDiff(#1/1/2026 10:00:00 AM#, #1/1/2026 1:00:00 AM#), [Is].EqualTo(0))
        Assert.That(Main.DateDiff(#1/1/2026#, #1/4/2026 6:00:00 AM#), [Is].EqualTo(-3))
    End Sub

    <Test>
    Public Sub NewInvoicesSavedTogetherTakeTheDatabasesKeys()
        ' Alice's table holds invoices 1 and 2 while Bob's 3 is in the database, so the two new rows
        ' take 3 and 4 in the DataSet and 4 and 5 in the database.
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.DataSet.Invoice.AddInvoiceRow(1, Today, Today, "", "", "", 0, 0, 0, 0, 0, 11, "", "No")
        Main.DataSet.Invoice.AddInvoiceRow(1, Today, Today, "", "", "", 0, 0, 0, 0, 0, 12, "", "No")
        Main.ButtonUpdate.PerformClick()
        ' group_concat joins the rows above 3 as key:total pairs, so each total must sit with its
        ' own new key.
        Assert.That(Execute("SELECT group_concat(InvoiceNum || ':' || GrandTotal) FROM Invoice WHERE InvoiceNum > 3"), [Is].EqualTo("4:11,5:12"))
        ' Reloaded, Alice's grid shows her two invoices and the two new ones.
        Assert.That(Main.DataGridViewInvoice.Rows.Count, [Is].EqualTo(4))
    End Sub
End Class

''' <summary>
''' Jobs of the forms that Main opens: AddCompany, AddCustomer, Invoice, PayInvoice and About, with
''' their error paths.
''' </summary>
Public Class FormTests
    Inherits ProgramTest

    <Test>
    Public Sub AddCompanySavesACompanyThatCanBeChosenAtOnce()
        ' Acme and Globex hold keys 1 and 2, so Initech must be saved as 3. Choosing it in Main
        ' afterwards must then give Main.Company the same 3, which needs the new row in
        ' Main.DataSet as well as in the database.
        AddSampleData()
        Dim Main = ShowMain()
        Main.AddCom.PerformClick()
        Forms.AddCompany.Company.Text = "Initech"
        Forms.AddCompany.ButtonAdd.PerformClick()
        Assert.That(Execute("SELECT CompanyNum FROM Company WHERE Name = 'Initech'"), [Is].EqualTo(3))
        ShowMain("Initech")
        Assert.That(Main.Company, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub AddCustomerSavesACustomerOfTheChosenCompany()
        ' Globex is company 2 and Bob is its only customer, so after Betty is added the database
        ' row reads 2 300 and the customer list holds two names.
        AddSampleData()
        Dim Main = ShowMain("Globex")
        Main.AddCust.PerformClick()
        Forms.AddCustomer.CustomerName.Text = "Betty"
        Forms.AddCustomer.CreditLimit.Text = "300"
        Forms.AddCustomer.ButtonAdd.PerformClick()
        Assert.That(Execute("SELECT CompanyNum || ' ' || CreditLimit FROM Customer WHERE Name = 'Betty'"), [Is].EqualTo("2 300"))
        Assert.That(Main.ComboBoxCustomer.Items.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub AddCustomerRefusesLettersInCreditLimit()
        ' With letters in CreditLimit the add fails. The single message box reports it, the form
        ' stays open for correction, and the database keeps its three sample customers.
        AddSampleData()
        ShowMain("Globex").AddCust.PerformClick()
        Forms.AddCustomer.CustomerName.Text = "Betty"
        Forms.AddCustomer.CreditLimit.Text = "lots"
        Forms.AddCustomer.ButtonAdd.PerformClick()
        Assert.That(Messages, [Is].EqualTo({"Invalid or Missing Information"}))
        Assert.That(Forms.AddCustomer.Visible)
        Assert.That(Execute("SELECT COUNT(*) FROM Customer"), [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub ANewCustomerSelectedShowsItsOwnInvoices()
        ' Globex's Bob holds key 3 in the database while Acme's table holds 1 and 2, so the new
        ' customer's key in the DataSet must come from the database.
        AddSampleData()
        Dim Main = ShowMain("Acme")
        Main.AddCust.PerformClick()
        Forms.AddCustomer.CustomerName.Text = "Arnold"
        Forms.AddCustomer.ButtonAdd.PerformClick()
        ShowMain(Nothing, "Arnold")
        ' An empty grid also shows that Bob's invoice, which belongs to customer 3, is not shown
        ' as Arnold's.
        Assert.That(Main.Customer, [Is].EqualTo(4))
        Assert.That(Main.DataGridViewInvoice.Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ViewShowsTheSelectedInvoice()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        ' Invoice reads the first selected cell as the invoice number. Making the first cell of
        ' the second row current therefore picks invoice 2, Alice's 50 that is not yet due.
        Main.DataGridViewInvoice.CurrentCell = Main.DataGridViewInvoice.Rows(1).Cells(0)
        Main.ToolStripButtonView.PerformClick()
        Assert.That(Forms.Invoice.InvoiceNum.Text, [Is].EqualTo("2"))
        Assert.That(Forms.Invoice.GrandTotal.Text, [Is].EqualTo("50"))
        Assert.That(Forms.Invoice.Paid.Text, [Is].EqualTo("No"))
    End Sub

    <Test>
    Public Sub PayMarksTheInvoicePaidAndSavesThePayment()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        ' Row 0 is invoice 1, Alice's 100 that fell due 40 days ago, whose customer is 1.
        Main.DataGridViewInvoice.CurrentCell = Main.DataGridViewInvoice.Rows(0).Cells(0)
        Main.ToolStripButtonPay.PerformClick()
        Assert.That(Forms.PayInvoice.CustomerNum.Text, [Is].EqualTo("1"))
        Forms.PayInvoice.CheckNum.Text = "C-2"
        Forms.PayInvoice.Amount.Text = "100"
        Forms.PayInvoice.ButtonPay.PerformClick()
        Assert.That(Main.DataSet.Invoice.FindByInvoiceNum(1).Paid, [Is].EqualTo("Yes"))
        Assert.That(Execute("SELECT Amount || ' ' || CustomerNum FROM Payment WHERE CheckNum = 'C-2'"), [Is].EqualTo("100 1"))
        Main.ButtonSelect.PerformClick()
        ' The payment grid then holds the sample payment C-1 and this C-2.
        Assert.That(Main.DataGridViewPayment.Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub PayRefusesLettersInAmount()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        Main.DataGridViewInvoice.CurrentCell = Main.DataGridViewInvoice.Rows(0).Cells(0)
        Main.ToolStripButtonPay.PerformClick()
        Forms.PayInvoice.Amount.Text = "ten"
        Forms.PayInvoice.ButtonPay.PerformClick()
        ' Letters in Amount save nothing: the sample's payment stays the only one and invoice 1
        ' stays unpaid.
        Assert.That(Messages, [Is].EqualTo({"Invalid Entry"}))
        Assert.That(Execute("SELECT COUNT(*) FROM Payment"), [Is].EqualTo(1))
        Assert.That(Main.DataSet.Invoice.FindByInvoiceNum(1).Paid, [Is].EqualTo("No"))
        ' A payment that the database refuses leaves the invoice open, and paying again stores it once.
        Forms.PayInvoice.Amount.Text = "100"
        ' Renaming the Payment table makes the program's insert fail in the database; renaming it
        ' back lets the same open form try again.
        Execute("ALTER TABLE Payment RENAME TO Refused")
        ' Answer with no replies clears the message kept so far, so only the failure's message is
        ' compared, and the box is still closed.
        Answer()
        Forms.PayInvoice.ButtonPay.PerformClick()
        Assert.That(Messages, [Is].EqualTo({"Invalid Entry"}))
        Assert.That(Main.DataSet.Invoice.FindByInvoiceNum(1).Paid, [Is].EqualTo("No"))
        Execute("ALTER TABLE Refused RENAME TO Payment")
        Forms.PayInvoice.ButtonPay.PerformClick()
        Assert.That(Main.DataSet.Invoice.FindByInvoiceNum(1).Paid, [Is].EqualTo("Yes"))
        ' There are two payments, the sample's and the retry's, so the refused attempt left no row
        ' behind.
        Assert.That(Execute("SELECT COUNT(*) FROM Payment"), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub PayShowsAnInvoiceWithEmptyColumns()
        AddSampleData()
        Dim Main = ShowMain("Acme", "Alice")
        ' Invoice 2 loses its due date and invoice 1 its customer. Each pass checks that an empty
        ' column shows as an empty box while the invoice's other columns still show.
        Main.DataSet.Invoice(1).SetDueDateNull()
        Main.DataSet.Invoice(0).SetCustomerNumNull()
        Main.DataSet.Invoice(0).TermsCode = "Net 30"
        For Each Row As Integer In {1, 0}
            Main.DataGridViewInvoice.CurrentCell = Main.DataGridViewInvoice.Rows(Row).Cells(0)
            Main.ToolStripButtonPay.PerformClick()
            Assert.That(Forms.PayInvoice.DueDate.Text & "/" & Forms.PayInvoice.CustomerNum.Text, [Is].EqualTo(If(Row = 1, "/1", Today.AddDays(-40).ToShortDateString() & "/")))
            Forms.PayInvoice.Close()
        Next
    End Sub

    <Test>
    Public Sub AboutShowsTheProgramsTitleVersionAndCopyright()
        ShowMain().ButtonAbout.PerformClick()
        ' The three labels come from the assembly's information, with the version after the word
        ' Version.
        Assert.That(Forms.About.LabelTitle.Text, [Is].EqualTo("Debt Collection Manager"))
        Assert.That(Forms.About.LabelVersion.Text, [Is].EqualTo("Version 1.0.0.0"))
        Assert.That(Forms.About.LabelCopyright.Text, Does.StartWith("Copyright"))
    End Sub
End Class

' A debt-collection screen that narrows its data in steps. On load it fills companies, pending
' actions and items. Choosing a company loads that company's customers. Choosing a customer loads
' that customer's payments, invoices and call log into the shared DataSet, fills the detail boxes
' and totals the unpaid invoices by age. The Company and Customer fields carry the chosen keys
' between handlers, so ButtonSet must run before a customer can be selected. Edits go back through
' the ODBC adapters, and a RowUpdated handler copies database-assigned keys into newly inserted
' rows.
Imports System.Data.Odbc
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataSet As DebtCollectionManager.DatabaseDataSet
    Friend WithEvents ComboBoxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents DataAdapterCompany As System.Data.Odbc.OdbcDataAdapter
    ''' <summary>
    ''' Its select command takes one parameter, which ButtonSet sets to the company key before each
    ''' Fill.
    ''' </summary>
    Friend WithEvents DataAdapterCustomer As System.Data.Odbc.OdbcDataAdapter
    Friend WithEvents ActionRequired As System.Windows.Forms.TabPage
    Friend WithEvents CallLog As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The five binding sources have EndEdit called in UpdateDatabase, so that a grid cell still
    ''' being edited reaches its row before the adapters save.
    ''' </summary>
    Friend WithEvents BindingSourcePayment As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The payment, invoice and call log adapters each take one select parameter, which UpdateAll
    ''' sets to the customer key.
    ''' </summary>
    Friend WithEvents DataAdapterPayment As System.Data.Odbc.OdbcDataAdapter
    Friend WithEvents BindingSourceInvoices As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceCalllog As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceAction As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceItems As System.Windows.Forms.BindingSource
    Friend WithEvents DataAdapterInvoice As System.Data.Odbc.OdbcDataAdapter
    Friend WithEvents DataAdapterCallLog As System.Data.Odbc.OdbcDataAdapter
    Friend WithEvents DataAdapterActionRequired As System.Data.Odbc.OdbcDataAdapter
    Friend WithEvents DataAdapterItem As System.Data.Odbc.OdbcDataAdapter
    Friend WithEvents ToolStripButtonView As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPay As System.Windows.Forms.ToolStripButton
    Friend WithEvents Balance As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Balance30 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Balance60 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Balance90 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button

    ''' <summary>
    ''' Keys from column 0 of the chosen Company and Customer rows, both 0 until a selection is
    ''' made. Customer feeds the customer-level adapters and Button2Update's row lookup.
    ''' </summary>
    Public Company, Customer As Integer
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        About.Show()
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Process.Start("http://www.vendor.example/software/help.html")
    End Sub

    ''' <summary>
    ''' Copies the customer text boxes into columns 2 to 18 of the chosen Customer row, then saves
    ''' the Customer table alone. Find returns Nothing when no loaded customer has the stored key,
    ''' and the method then stops before touching the row or the database.
    ''' </summary>
    Private Sub Button2Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2Update.Click
        Dim Row As DataRow
        Row = DataSet.Customer.Rows.Find(Customer)
        If Row Is Nothing Then
            MsgBox("Please Select a Company")
            Exit Sub
        End If
        Try
            Row.Item(2) = CustomerName.Text
            Row.Item(3) = Address1.Text
            Row.Item(4) = Address2.Text
            Row.Item(5) = City.Text
            Row.Item(6) = State.Text
            Row.Item(7) = Zip.Text
            Row.Item(8) = Country.Text
            Row.Item(9) = Contact.Text
            Row.Item(10) = Group.Text
            ' An empty box stores DBNull rather than an empty string, so the column is set to null
            ' instead of failing a numeric conversion. Status below follows the same rule.
            If CreditLimit.Text <> "" Then Row.Item(11) = CreditLimit.Text Else Row.Item(11) = DBNull.Value
            Row.Item(12) = Hold.Text
            Row.Item(13) = TermsCode.Text
            Row.Item(14) = Phone.Text
            Row.Item(15) = Fax.Text
            Row.Item(16) = Email.Text
            Row.Item(17) = Web.Text
            If Status.Text <> "" Then Row.Item(18) = Status.Text Else Row.Item(18) = DBNull.Value
            DataAdapterCustomer.Update(DataSet.Customer)
        Catch
            ' Text that does not convert to a number column lands here, as in AddCustomer.
            MsgBox("Invalid or Missing Information")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the first Company row whose column 1 equals the combo text. If no row matches, Company
    ''' keeps its earlier value, initially 0, and customers are loaded for that key.
    ''' </summary>
    Private Sub ButtonSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSet.Click
        For Each Row As DataRow In DataSet.Company
            If Row.Item(1) = ComboBoxCompany.Text Then
                Company = Row.Item(0)
                Exit For
            End If
        Next
        ' Clearing first stops the previous company's customers from staying in the table
        ' alongside the new ones.
        DataSet.Customer.Clear()
        DataAdapterCustomer.SelectCommand.Parameters(0).Value = Company
        DataAdapterCustomer.Fill(DataSet.Customer)
    End Sub

    ''' <summary>
    ''' Saves first, because UpdateAll clears the Payment, Invoice, CallLog, ActionRequired and Item
    ''' tables, and that would discard edits not yet written.
    ''' </summary>
    Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
        UpdateDatabase()
        UpdateAll()
    End Sub

    ''' <summary>
    ''' Reloads without saving, so any pending edits in the tables that UpdateAll clears are
    ''' dropped.
    ''' </summary>
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        UpdateAll()
    End Sub

    Private Sub ToolStripButtonView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonView.Click
        Invoice.Show()
    End Sub

    Private Sub ToolStripButtonPay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonPay.Click
        PayInvoice.Show()
    End Sub

    Private Sub AddCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCom.Click
        AddCompany.Show()
    End Sub

    Private Sub AddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCust.Click
        AddCustomer.Show()

    End Sub

    ''' <summary>
    ''' Writes every table back before the form goes, then opens a page in the default browser.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UpdateDatabase()
        Process.Start("http://www.vendor.example")
    End Sub

    ''' <summary>
    ''' DataSet.Clear empties every table. Only the tables that do not depend on a selection are
    ''' filled here; the customer-level tables wait for ButtonSet and UpdateAll.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataSet.Clear()
        DataAdapterCompany.Fill(DataSet.Company)
        DataSet.ActionRequired.Clear()
        DataAdapterActionRequired.Fill(DataSet.ActionRequired)
        DataSet.Item.Clear()
        DataAdapterItem.Fill(DataSet.Item)
    End Sub

    ''' <summary>
    ''' Whole days from Date2 to Date1, read off the TimeSpan text. Exactly 95 days gives
    ''' "95.00:00:00", whose part before the first dot is "95". Under one day the text is "hh:mm:ss"
    ''' with no day part, so the first piece holds a colon and 0 is returned. A span of -3 days
    ''' gives "-3".
    ''' </summary>
    Function DateDiff(ByVal Date1, ByVal Date2) As Long
        Dim Splitter As Array
        Dim s As String
        s = Date1.Subtract(Date2).ToString
        Splitter = Split(s, ".")
        If InStr(CStr(Splitter(0)), ":") > 0 Then
            Return 0
        End If
        DateDiff = Splitter(0)
    End Function

    ''' <summary>
    ''' Adapters save in the order listed. Each Update sends the inserts, updates and deletes of its
    ''' table and fires DataAdapter_RowUpdated for every row. Any exception goes to the caller.
    ''' </summary>
    Sub UpdateDatabase()
        BindingSourcePayment.EndEdit()
        BindingSourceItems.EndEdit()
        BindingSourceCalllog.EndEdit()
        BindingSourceInvoices.EndEdit()
        BindingSourceAction.EndEdit()
        DataAdapterCompany.Update(DataSet.Company)
        DataAdapterActionRequired.Update(DataSet.ActionRequired)
        DataAdapterCallLog.Update(DataSet.CallLog)
        DataAdapterCustomer.Update(DataSet.Customer)
        DataAdapterInvoice.Update(DataSet.Invoice)
        DataAdapterItem.Update(DataSet.Item)
        DataAdapterPayment.Update(DataSet.Payment)
    End Sub

    ''' <summary>
    ''' Finds the customer named in the combo, reloads every customer-level table, shows the
    ''' customer's fields and recomputes the aged balances. Any exception in the block, including
    ''' one from the database, ends in the single message at the bottom.
    ''' </summary>
    Sub UpdateAll()
        Try
            ' Only the first row whose name column matches is used. With no match, Customer keeps
            ' its previous key.
            For Each Row As DataRow In DataSet.Customer
                If Row.Item(2) = ComboBoxCustomer.Text Then
                    Customer = Row.Item(0)
                    Exit For
                End If
            Next
            DataSet.Payment.Clear()
            DataAdapterPayment.SelectCommand.Parameters(0).Value = Customer
            DataAdapterPayment.Fill(DataSet.Payment)
            DataSet.Invoice.Clear()
            DataAdapterInvoice.SelectCommand.Parameters(0).Value = Customer
            DataAdapterInvoice.Fill(DataSet.Invoice)
            DataSet.CallLog.Clear()
            DataAdapterCallLog.SelectCommand.Parameters(0).Value = Customer
            DataAdapterCallLog.Fill(DataSet.CallLog)
            ' ActionRequired and Item are refilled without a parameter, which replaces rows that
            ' were added earlier but never saved.
            DataSet.ActionRequired.Clear()
            DataAdapterActionRequired.Fill(DataSet.ActionRequired)
            DataSet.Item.Clear()
            DataAdapterItem.Fill(DataSet.Item)

            ' Rows.Find returns Nothing when Customer is not in the loaded table, for example
            ' before any company is set. The next line then throws, and the Catch shows its
            ' message.
            Dim Row2 As DataRow = DataSet.Customer.Rows.Find(Customer)
            CustomerName.Text = Row2.Item(2)
            If Not IsDBNull(Row2.Item(3)) Then Address1.Text = Row2.Item(3) Else Address1.Text = ""
            If Not IsDBNull(Row2.Item(4)) Then Address2.Text = Row2.Item(4) Else Address2.Text = ""
            If Not IsDBNull(Row2.Item(5)) Then City.Text = Row2.Item(5) Else City.Text = ""
            If Not IsDBNull(Row2.Item(6)) Then State.Text = Row2.Item(6) Else State.Text = ""
            If Not IsDBNull(Row2.Item(7)) Then Zip.Text = Row2.Item(7) Else Zip.Text = ""
            If Not IsDBNull(Row2.Item(8)) Then Country.Text = Row2.Item(8) Else Country.Text = ""
            If Not IsDBNull(Row2.Item(9)) Then Contact.Text = Row2.Item(9) Else Contact.Text = ""
            If Not IsDBNull(Row2.Item(10)) Then Group.Text = Row2.Item(10) Else Group.Text = ""
            If Not IsDBNull(Row2.Item(11)) Then CreditLimit.Text = Row2.Item(11) Else CreditLimit.Text = ""
            If Not IsDBNull(Row2.Item(12)) Then Hold.Text = Row2.Item(12) Else Hold.Text = ""
            If Not IsDBNull(Row2.Item(13)) Then TermsCode.Text = Row2.Item(13) Else TermsCode.Text = ""
            If Not IsDBNull(Row2.Item(14)) Then Phone.Text = Row2.Item(14) Else Phone.Text = ""
            If Not IsDBNull(Row2.Item(15)) Then Fax.Text = Row2.Item(15) Else Fax.Text = ""
            If Not IsDBNull(Row2.Item(16)) Then Email.Text = Row2.Item(16) Else Email.Text = ""
            If Not IsDBNull(Row2.Item(17)) Then Web.Text = Row2.Item(17) Else Web.Text = ""
            If Not IsDBNull(Row2.Item(18)) Then Status.Text = Row2.Item(18) Else Status.Text = ""


            Dim Past30 As Double = 0
            Dim Past60 As Double = 0
            Dim Past90 As Double = 0
            Dim PastBalance As Double = 0
            ' currDate is today at midnight. currTime is built without zero padding, so 9:05
            ' becomes "9:5".
            Dim currDate As Date = My.Computer.Clock.LocalTime.Date
            Dim currTime As String = My.Computer.Clock.LocalTime.TimeOfDay.Hours & ":" & My.Computer.Clock.LocalTime.TimeOfDay.Minutes
            For Each Row3 As DataRow In DataSet.Invoice.Rows
                ' A null paid flag is written back as "No". This marks the invoice row as
                ' modified, so the next UpdateDatabase saves it.
                If IsDBNull(Row3.Item(14)) Then Row3.Item(14) = "No"
                If Row3.Item(14) = "Yes" Then
                Else
                    ' Column 12 is the invoice amount, and column 3 is the date the age is counted
                    ' from. Balance therefore totals every unpaid invoice, whatever its age.
                    PastBalance += Row3.Item(12)
                    ' The three checks are cumulative, not separate bands. An open invoice 95 days
                    ' old adds its amount to Past30, Past60 and Past90 and gets three
                    ' ActionRequired rows, while one 40 days old counts only in Past30. Exactly 30
                    ' days does not count. A row that the database already holds for the customer,
                    ' the type and today is not added again.
                    If (DateDiff(currDate, Row3.Item(3))) > 30 Then
                        Past30 += Row3.Item(12)
                        Dim RowA As DataRow = DataSet.ActionRequired.NewRow
                        RowA(1) = Row3.Item(1)
                        RowA(2) = "30 Days Past Due"
                        RowA(3) = currDate
                        RowA(4) = currTime
                        ' Only rows in the Unchanged state are searched. A row added earlier in
                        ' this same loop, for another overdue invoice of the same customer, is not
                        ' matched, and neither is a loaded row that has since been edited. The
                        ' #yyyy-MM-dd# form is the date literal syntax used by DataTable filter
                        ' expressions.
                        If DataSet.ActionRequired.Select("CustomerNum = " & RowA(1) & " AND Type = '" & RowA(2) & "' AND EntryDate = #" & currDate.ToString("yyyy-MM-dd") & "#", "", DataViewRowState.Unchanged).Length = 0 Then DataSet.ActionRequired.Rows.Add(RowA)
                    End If

                    ' The same steps as the 30-day check, with a higher threshold. DateDiff is
                    ' called again for each check.
                    If (DateDiff(currDate, Row3.Item(3))) > 60 Then
                        Past60 += Row3.Item(12)
                        Dim RowA As DataRow = DataSet.ActionRequired.NewRow
                        RowA(1) = Row3.Item(1)
                        RowA(2) = "60 Days Past Due"
                        RowA(3) = currDate
                        RowA(4) = currTime
                        If DataSet.ActionRequired.Select("CustomerNum = " & RowA(1) & " AND Type = '" & RowA(2) & "' AND EntryDate = #" & currDate.ToString("yyyy-MM-dd") & "#", "", DataViewRowState.Unchanged).Length = 0 Then DataSet.ActionRequired.Rows.Add(RowA)
                    End If

                    If (DateDiff(currDate, Row3.Item(3))) > 90 Then
                        Past90 += Row3.Item(12)
                        Dim RowA As DataRow = DataSet.ActionRequired.NewRow
                        RowA(1) = Row3.Item(1)
                        RowA(2) = "90 Days Past Due"
                        RowA(3) = currDate
                        RowA(4) = currTime
                        If DataSet.ActionRequired.Select("CustomerNum = " & RowA(1) & " AND Type = '" & RowA(2) & "' AND EntryDate = #" & currDate.ToString("yyyy-MM-dd") & "#", "", DataViewRowState.Unchanged).Length = 0 Then DataSet.ActionRequired.Rows.Add(RowA)
                    End If
                End If
            Next
            ' The Doubles are converted to text implicitly, so a total of 1200.5 shows as
            ' "1200.5", with no fixed decimals.
            Balance30.Text = Past30
            Balance60.Text = Past60
            Balance90.Text = Past90
            Balance.Text = PastBalance

        Catch
            MsgBox("Please Select a Company")
        End Try
    End Sub

    Private Sub DataAdapter_RowUpdated(ByVal sender As Object, ByVal e As System.Data.Odbc.OdbcRowUpdatedEventArgs) Handles DataAdapterCompany.RowUpdated, DataAdapterCustomer.RowUpdated, DataAdapterPayment.RowUpdated, DataAdapterInvoice.RowUpdated, DataAdapterCallLog.RowUpdated, DataAdapterActionRequired.RowUpdated, DataAdapterItem.RowUpdated
        ' A saved new row takes the key the database gave it, so reloading by that key finds it.
        ' An unsaved row that holds the same key in the table moves to the negative of it until its
        ' own insert.
        If e.StatementType = StatementType.Insert And e.Status = UpdateStatus.Continue Then
            ' The query runs on the connection that performed the insert, so it returns the id of
            ' the row just written.
            Dim Key As Integer = New OdbcCommand("SELECT last_insert_rowid()", e.Command.Connection).ExecuteScalar()
            Dim Other As DataRow = e.Row.Table.Rows.Find(Key)
            If Not Other Is Nothing AndAlso Not Other Is e.Row Then Other.Item(0) = -Key
            e.Row.Item(0) = Key
        End If
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' A grid without the new-row line has no last row to leave out.
        Dim Grid As DataGridView = ShownGrid()
        PrintMe(Grid, TabControl1.SelectedTab.Text, Grid.AllowUserToAddRows)
    End Sub

    Private Sub ButtonExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExportText.Click
        ' Both exports act on the grid that ShownGrid finds on the selected tab.
        ExportToText(ShownGrid(), ",")
    End Sub

    Private Sub ButtonExportExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExportExcel.Click
        ExportToExcel(ShownGrid())
    End Sub

    ''' <summary>
    ''' Returns the grid on the tab page that is showing.
    ''' </summary>
    Function ShownGrid() As DataGridView
        ' Controls lists only the page's direct children, so a grid placed inside a panel is not
        ' found. First throws InvalidOperationException when the page holds no grid directly.
        Return TabControl1.SelectedTab.Controls.OfType(Of DataGridView)().First()
    End Function
End Class

Imports System.Data.Odbc

''' <summary>
''' Each test's own database: an empty one made from the program's schema in a new folder, which
''' becomes the working folder where the program's connection finds Database.db.
''' </summary>
Public Module Database
    Public Sub NewDatabase()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dcm-test-" & Guid.NewGuid().ToString("N"))).FullName
        For Each Statement As String In File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "Database.sql")).Split(";"c)
            If Statement.Trim() <> "" Then Execute(Statement)
        Next
    End Sub

    Public Function Execute(ByVal Sql As String, ParamArray Values() As Object) As Object
        Using Connection As New OdbcConnection("Driver=SQLite3;Database=Database.db"), Command As New OdbcCommand(Sql, Connection)
            For Each Value As Object In Values
                Command.Parameters.AddWithValue("", Value)
            Next
            Connection.Open()
            Return Command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Companies Acme (1) and Globex (2); Alice (1) and Ann (2) at Acme, Bob (3) at Globex; Alice's
    ''' invoices 1 (100, due 40 days ago) and 2 (50, not yet due), Bob's invoice 3; one payment and
    ''' one call for Alice; one item.
    ''' </summary>
    Public Sub AddSampleData()
        Execute("INSERT INTO Company (Name) VALUES ('Acme'), ('Globex')")
        Execute("INSERT INTO Customer (CompanyNum, Name, City, CreditLimit, Status) VALUES (1, 'Alice', 'Springfield', 1000, 1), (1, 'Ann', 'Ogdenville', 200, 1), (2, 'Bob', 'Shelbyville', 500, 1)")
        AddInvoice(1, Today.AddDays(-40), 100, "No")
        AddInvoice(1, Today.AddDays(10), 50, "No")
        AddInvoice(3, Today.AddDays(-5), 70, "No")
        Execute("INSERT INTO Payment (PaymentDate, DueDate, CheckNum, Amount, CustomerNum) VALUES (?, ?, 'C-1', 25, 1)", Today.AddDays(-3), Today.AddDays(-40))
        Execute("INSERT INTO CallLog (CustomerNum, Caller, Date, Time, Remarks) VALUES (1, 'Carl', ?, '10:30', 'Promised to pay')", Today.AddDays(-2))
        Execute("INSERT INTO Item (Description, Quantity, Cost, Price) VALUES ('Widget', 3, 2, 5)")
    End Sub

    Public Sub AddInvoice(ByVal Customer As Integer, ByVal DueDate As Date, ByVal GrandTotal As Integer, ByVal Paid As Object)
        Execute("INSERT INTO Invoice (CustomerNum, InvoiceDate, DueDate, GrandTotal, Paid) VALUES (?, ?, ?, ?, ?)", Customer, DueDate.AddDays(-30), DueDate, GrandTotal, Paid)
    End Sub
End Module

''' <summary>
''' A test of the running program: a database of its own, the program's forms as the program makes
''' them, and its dialogs answered; every open form is disposed of afterwards.
''' </summary>
Public MustInherit Class ProgramTest
    <SetUp>
    Public Sub NewProgram()
        NewDatabase()
        Answer()
    End Sub

    <TearDown>
    Public Sub DisposeForms()
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
    End Sub
End Class

Friend Module Program
    Friend ReadOnly Property Forms As DebtCollectionManager.My.MyProject.MyForms
        Get
            Return DebtCollectionManager.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Opens Main as the program shows it, then chooses the company with Set and the customer with
    ''' Select as a user does, where they are given.
    ''' </summary>
    Friend Function ShowMain(Optional ByVal Company As String = Nothing, Optional ByVal Customer As String = Nothing) As Main
        Dim Main As Main = Forms.Main
        Main.Show()
        If Company IsNot Nothing Then
            Main.ComboBoxCompany.Text = Company
            Main.ButtonSet.PerformClick()
        End If
        If Customer IsNot Nothing Then
            Main.ComboBoxCustomer.Text = Customer
            Main.ButtonSelect.PerformClick()
        End If
        Return Main
    End Function

    ''' <summary>
    ''' Waits for a file that another process writes, and returns its text.
    ''' </summary>
    Friend Function WaitForFile(ByVal FileName As String, Optional ByVal Seconds As Integer = 10) As String
        Dim Watch = Stopwatch.StartNew()
        Do Until File.Exists(FileName) OrElse Watch.Elapsed.TotalSeconds > Seconds
            Threading.Thread.Sleep(100)
        Loop
        Threading.Thread.Sleep(300)
        Return If(File.Exists(FileName), File.ReadAllText(FileName), Nothing)
    End Function
End Module

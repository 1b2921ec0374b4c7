''' <summary>
''' Form that shows the invoice whose number is in the first selected cell of Main's invoice grid.
''' </summary>
Public Class Invoice

    Private Sub Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first selected grid cell must hold an integer invoice number, as in PayInvoice. Each
        ' box is named after the column it shows.
        Dim Row As DataRow = Main.DataSet.Invoice.FindByInvoiceNum(CInt(Main.DataGridViewInvoice.SelectedCells(0).Value))
        For Each Column As DataColumn In Row.Table.Columns
            Controls(Column.ColumnName).Text = Row.Item(Column).ToString
        Next
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        PrintForm(Me)
    End Sub
End Class

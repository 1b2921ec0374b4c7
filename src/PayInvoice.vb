' Records a payment for the invoice selected in Main's invoice grid. On load, the form fills its
' fields from that invoice row. On Pay, it builds a Payment row from the fields, saves it through
' Main's payment adapter, then marks the invoice. Both handlers find the invoice from the grid's
' first selected cell, so that selection has to stay the same while the form is open.
Option Strict On
Public Class PayInvoice

    Private Sub PayInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Main.DataSet.Invoice.FindByInvoiceNum(CInt(Main.DataGridViewInvoice.SelectedCells(0).Value))
            If Not IsDBNull(.Item(0)) Then
                ' The payment date is set to today's date, not to a value taken from the invoice.
                PaymentDate.Text = My.Computer.Clock.LocalTime.Date.ToShortDateString
            End If
            If Not IsDBNull(.Item(3)) Then
                DueDate.Text = CStr(.Item(3))
            End If
            If Not IsDBNull(.Item(1)) Then
                CustomerNum.Text = CStr(.Item(1))
            End If
        End With
    End Sub

    Private Sub ButtonPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPay.Click
        Dim row As DataRow = Nothing
        Try
            'add to the database
            row = Main.DataSet.Payment.NewRow
            With row
                ' The fields are stored as text, and a value that a column cannot convert throws,
                ' which sends control to the Catch below.
                .Item(1) = PaymentDate.Text
                .Item(2) = DueDate.Text
                .Item(3) = CheckNum.Text
                .Item(4) = Amount.Text
                .Item(5) = CustomerNum.Text
            End With
            Main.DataSet.Payment.Rows.Add(row)
            Main.DataAdapterPayment.Update(Main.DataSet.Payment)
            With Main.DataSet.Invoice.FindByInvoiceNum(CInt(Main.DataGridViewInvoice.SelectedCells(0).Value))
                ' Set once the payment is stored, so a failure leaves the invoice open.
                .Item(14) = "Yes"
            End With
            Me.Close()
        Catch
            ' A payment that was not stored leaves the table, so trying again stores it once.
            If row IsNot Nothing AndAlso row.RowState = DataRowState.Added Then Main.DataSet.Payment.Rows.Remove(row)
            MsgBox("Invalid Entry")
        End Try
    End Sub
End Class

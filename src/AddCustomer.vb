''' <summary>
''' A form that gathers customer details and saves them as a new customer for the current company
''' through the shared dataset and adapter on Main. Cancel only closes the form. Add reloads the
''' company's customers, builds a row from the text boxes, inserts it and writes it back with
''' Update. Any exception raised along the way shows a generic message and leaves the form open.
''' </summary>
Public Class AddCustomer

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Try
            ' Clearing first stops rows from an earlier load mixing with this company's rows,
            ' since Fill would otherwise add to them.
            Main.DataSet.Customer.Clear()
            Main.DataAdapterCustomer.SelectCommand.Parameters.Item(0).Value = Main.Company
            Main.DataAdapterCustomer.Fill(Main.DataSet.Customer)
            Dim newrow As DataRow = Main.DataSet.Customer.NewRow
            newrow.Item(1) = Main.Company
            ' The name is set even when blank; every later box is copied only when non-empty, so
            ' blank boxes keep the column's default value.
            newrow.Item(2) = CustomerName.Text
            If Address1.Text <> "" Then
                newrow.Item(3) = Address1.Text
            End If
            If Address2.Text <> "" Then
                newrow.Item(4) = Address2.Text
            End If
            If City.Text <> "" Then
                newrow.Item(5) = City.Text
            End If
            If State.Text <> "" Then
                newrow.Item(6) = State.Text
            End If
            If Zip.Text <> "" Then
                newrow.Item(7) = Zip.Text
            End If
            If Country.Text <> "" Then
                newrow.Item(8) = Country.Text
            End If
            If Contact.Text <> "" Then
                newrow.Item(9) = Contact.Text
            End If
            If Group.Text <> "" Then
                newrow.Item(10) = Group.Text
            End If
            If CreditLimit.Text <> "" Then
                ' If the column is typed, text such as "abc" fails conversion here and drops into
                ' the Catch.
                newrow.Item(11) = CreditLimit.Text
            End If
            If Hold.Text <> "" Then
                newrow.Item(12) = Hold.Text
            End If
            If TermsCode.Text <> "" Then
                newrow.Item(13) = TermsCode.Text
            End If
            If Phone.Text <> "" Then
                newrow.Item(14) = Phone.Text
            End If
            If Fax.Text <> "" Then
                newrow.Item(15) = Fax.Text
            End If
            If Email.Text <> "" Then
                newrow.Item(16) = Email.Text
            End If
            If Web.Text <> "" Then
                newrow.Item(17) = Web.Text
            End If
            If Status.Text <> "" Then
                newrow.Item(18) = Status.Text
            End If
            Main.DataSet.Customer.AddCustomerRow(newrow)
            ' Fill left the loaded rows unchanged, so this sends only the new row as an insert.
            Main.DataAdapterCustomer.Update(Main.DataSet.Customer)
            ' Reached only when the save succeeded.
            Me.Close()
        Catch
            MsgBox("Invalid or Missing Information")
        End Try
    End Sub
End Class

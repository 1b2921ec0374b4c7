''' <summary>
''' Form that inserts one company row into the shared Main.DataSet.
''' </summary>
Public Class AddCompany

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        Try
            Main.DataSet.Company.AddCompanyRow(Company.Text)
            Main.DataAdapterCompany.Update(Main.DataSet.Company)
            Me.Close()
        Catch
            ' A name longer than the column allows, or a failed save, ends here with the form
            ' still open for correction.
            MsgBox("Invalid or Missing Information")
        End Try
    End Sub
End Class

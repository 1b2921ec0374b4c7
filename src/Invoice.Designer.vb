<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Invoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InvoiceNum = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CustomerNum = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.InvoiceDate = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DueDate = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TermsCode = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SalesRep = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Remarks = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Items = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.SubTotal = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Salestax = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Shipping = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Misc = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Discount = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GrandTotal = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Paid = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'InvoiceNum
        '
        Me.InvoiceNum.Location = New System.Drawing.Point(12, 25)
        Me.InvoiceNum.Name = "InvoiceNum"
        Me.InvoiceNum.ReadOnly = True
        Me.InvoiceNum.Size = New System.Drawing.Size(268, 20)
        Me.InvoiceNum.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Invoice Number"
        '
        'CustomerNum
        '
        Me.CustomerNum.Location = New System.Drawing.Point(12, 69)
        Me.CustomerNum.Name = "CustomerNum"
        Me.CustomerNum.ReadOnly = True
        Me.CustomerNum.Size = New System.Drawing.Size(268, 20)
        Me.CustomerNum.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Customer Number"
        '
        'InvoiceDate
        '
        Me.InvoiceDate.Location = New System.Drawing.Point(12, 113)
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.ReadOnly = True
        Me.InvoiceDate.Size = New System.Drawing.Size(268, 20)
        Me.InvoiceDate.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Invoice Date"
        '
        'DueDate
        '
        Me.DueDate.Location = New System.Drawing.Point(12, 157)
        Me.DueDate.Name = "DueDate"
        Me.DueDate.ReadOnly = True
        Me.DueDate.Size = New System.Drawing.Size(268, 20)
        Me.DueDate.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Due Date"
        '
        'TermsCode
        '
        Me.TermsCode.Location = New System.Drawing.Point(12, 201)
        Me.TermsCode.Name = "TermsCode"
        Me.TermsCode.ReadOnly = True
        Me.TermsCode.Size = New System.Drawing.Size(268, 20)
        Me.TermsCode.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Terms Code"
        '
        'SalesRep
        '
        Me.SalesRep.Location = New System.Drawing.Point(12, 245)
        Me.SalesRep.Name = "SalesRep"
        Me.SalesRep.ReadOnly = True
        Me.SalesRep.Size = New System.Drawing.Size(268, 20)
        Me.SalesRep.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 229)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Sales Rep"
        '
        'Remarks
        '
        Me.Remarks.Location = New System.Drawing.Point(12, 289)
        Me.Remarks.Name = "Remarks"
        Me.Remarks.ReadOnly = True
        Me.Remarks.Size = New System.Drawing.Size(268, 20)
        Me.Remarks.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 273)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Remarks"
        '
        'Items
        '
        Me.Items.Location = New System.Drawing.Point(12, 333)
        Me.Items.Name = "Items"
        Me.Items.ReadOnly = True
        Me.Items.Size = New System.Drawing.Size(268, 20)
        Me.Items.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 317)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Items"
        '
        'SubTotal
        '
        Me.SubTotal.Location = New System.Drawing.Point(298, 25)
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.ReadOnly = True
        Me.SubTotal.Size = New System.Drawing.Size(268, 20)
        Me.SubTotal.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(298, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Sub Total"
        '
        'Salestax
        '
        Me.Salestax.Location = New System.Drawing.Point(298, 69)
        Me.Salestax.Name = "Salestax"
        Me.Salestax.ReadOnly = True
        Me.Salestax.Size = New System.Drawing.Size(268, 20)
        Me.Salestax.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(298, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Sales Tax"
        '
        'Shipping
        '
        Me.Shipping.Location = New System.Drawing.Point(298, 113)
        Me.Shipping.Name = "Shipping"
        Me.Shipping.ReadOnly = True
        Me.Shipping.Size = New System.Drawing.Size(268, 20)
        Me.Shipping.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(298, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Shipping"
        '
        'Misc
        '
        Me.Misc.Location = New System.Drawing.Point(298, 157)
        Me.Misc.Name = "Misc"
        Me.Misc.ReadOnly = True
        Me.Misc.Size = New System.Drawing.Size(268, 20)
        Me.Misc.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(298, 141)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Misc"
        '
        'Discount
        '
        Me.Discount.Location = New System.Drawing.Point(298, 201)
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        Me.Discount.Size = New System.Drawing.Size(268, 20)
        Me.Discount.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(298, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Discount"
        '
        'GrandTotal
        '
        Me.GrandTotal.Location = New System.Drawing.Point(298, 245)
        Me.GrandTotal.Name = "GrandTotal"
        Me.GrandTotal.ReadOnly = True
        Me.GrandTotal.Size = New System.Drawing.Size(268, 20)
        Me.GrandTotal.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(298, 229)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Grand Total"
        '
        'Paid
        '
        Me.Paid.Location = New System.Drawing.Point(298, 289)
        Me.Paid.Name = "Paid"
        Me.Paid.ReadOnly = True
        Me.Paid.Size = New System.Drawing.Size(268, 20)
        Me.Paid.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(298, 273)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Paid"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Location = New System.Drawing.Point(493, 325)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPrint.TabIndex = 30
        Me.ButtonPrint.Text = "Print"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'Invoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 360)
        Me.Controls.Add(Me.InvoiceNum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CustomerNum)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.InvoiceDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DueDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TermsCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SalesRep)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Remarks)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Items)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.SubTotal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Salestax)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Shipping)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Misc)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Discount)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GrandTotal)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Paid)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Name = "Invoice"
        Me.Text = "Invoice"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InvoiceNum As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CustomerNum As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InvoiceDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DueDate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TermsCode As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SalesRep As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Remarks As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Items As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SubTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Salestax As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Shipping As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Misc As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Discount As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GrandTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Paid As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayInvoice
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
        Me.ButtonPay = New System.Windows.Forms.Button()
        Me.PaymentDate = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CustomerNum = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Amount = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckNum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DueDate = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonPay
        '
        Me.ButtonPay.Location = New System.Drawing.Point(48, 243)
        Me.ButtonPay.Name = "ButtonPay"
        Me.ButtonPay.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPay.TabIndex = 5
        Me.ButtonPay.Text = "Pay"
        Me.ButtonPay.UseVisualStyleBackColor = True
        '
        'PaymentDate
        '
        Me.PaymentDate.Location = New System.Drawing.Point(12, 73)
        Me.PaymentDate.Name = "PaymentDate"
        Me.PaymentDate.Size = New System.Drawing.Size(111, 20)
        Me.PaymentDate.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Payment Date"
        '
        'CustomerNum
        '
        Me.CustomerNum.Location = New System.Drawing.Point(12, 28)
        Me.CustomerNum.Name = "CustomerNum"
        Me.CustomerNum.Size = New System.Drawing.Size(111, 20)
        Me.CustomerNum.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Customer Number"
        '
        'Amount
        '
        Me.Amount.Location = New System.Drawing.Point(12, 212)
        Me.Amount.Name = "Amount"
        Me.Amount.Size = New System.Drawing.Size(111, 20)
        Me.Amount.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Amount"
        '
        'CheckNum
        '
        Me.CheckNum.Location = New System.Drawing.Point(12, 165)
        Me.CheckNum.Name = "CheckNum"
        Me.CheckNum.Size = New System.Drawing.Size(111, 20)
        Me.CheckNum.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 149)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Check Number"
        '
        'DueDate
        '
        Me.DueDate.Location = New System.Drawing.Point(12, 117)
        Me.DueDate.Name = "DueDate"
        Me.DueDate.Size = New System.Drawing.Size(111, 20)
        Me.DueDate.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Due Date"
        '
        'PayInvoice
        '
        Me.AcceptButton = Me.ButtonPay
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(137, 278)
        Me.Controls.Add(Me.DueDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckNum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Amount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CustomerNum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PaymentDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ButtonPay)
        Me.Name = "PayInvoice"
        Me.Text = "Pmt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonPay As System.Windows.Forms.Button
    Friend WithEvents PaymentDate As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CustomerNum As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Amount As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckNum As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DueDate As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class

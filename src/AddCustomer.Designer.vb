Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddCustomer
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
        Me.CustomerName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.Address1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Address2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Zip = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.State = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.City = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Country = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Contact = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Group = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CreditLimit = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Hold = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TermsCode = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Phone = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Fax = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Email = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Web = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Status = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CustomerName
        '
        Me.CustomerName.Location = New System.Drawing.Point(12, 25)
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.Size = New System.Drawing.Size(268, 20)
        Me.CustomerName.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Customer Name"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(125, 538)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(206, 538)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAdd.TabIndex = 5
        Me.ButtonAdd.Text = "Add"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'Address1
        '
        Me.Address1.Location = New System.Drawing.Point(12, 69)
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(268, 20)
        Me.Address1.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Address1"
        '
        'Address2
        '
        Me.Address2.Location = New System.Drawing.Point(12, 112)
        Me.Address2.Name = "Address2"
        Me.Address2.Size = New System.Drawing.Size(268, 20)
        Me.Address2.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Address2"
        '
        'Zip
        '
        Me.Zip.Location = New System.Drawing.Point(204, 160)
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(76, 20)
        Me.Zip.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(201, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Zip"
        '
        'State
        '
        Me.State.Location = New System.Drawing.Point(140, 160)
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(58, 20)
        Me.State.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(137, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "State"
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(12, 160)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(122, 20)
        Me.City.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "City"
        '
        'Country
        '
        Me.Country.Location = New System.Drawing.Point(12, 203)
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(122, 20)
        Me.Country.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 187)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Country"
        '
        'Contact
        '
        Me.Contact.Location = New System.Drawing.Point(12, 248)
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(268, 20)
        Me.Contact.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Contact"
        '
        'Group
        '
        Me.Group.Location = New System.Drawing.Point(12, 294)
        Me.Group.Name = "Group"
        Me.Group.Size = New System.Drawing.Size(108, 20)
        Me.Group.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 278)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Group Code"
        '
        'CreditLimit
        '
        Me.CreditLimit.Location = New System.Drawing.Point(126, 294)
        Me.CreditLimit.Name = "CreditLimit"
        Me.CreditLimit.Size = New System.Drawing.Size(72, 20)
        Me.CreditLimit.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(123, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Credit Limit"
        '
        'Hold
        '
        Me.Hold.Location = New System.Drawing.Point(204, 294)
        Me.Hold.Name = "Hold"
        Me.Hold.Size = New System.Drawing.Size(76, 20)
        Me.Hold.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(201, 278)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Hold"
        '
        'TermsCode
        '
        Me.TermsCode.Location = New System.Drawing.Point(12, 337)
        Me.TermsCode.Name = "TermsCode"
        Me.TermsCode.Size = New System.Drawing.Size(72, 20)
        Me.TermsCode.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 321)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Terms Code"
        '
        'Phone
        '
        Me.Phone.Location = New System.Drawing.Point(12, 379)
        Me.Phone.Name = "Phone"
        Me.Phone.Size = New System.Drawing.Size(130, 20)
        Me.Phone.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 363)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Phone"
        '
        'Fax
        '
        Me.Fax.Location = New System.Drawing.Point(150, 379)
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(130, 20)
        Me.Fax.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(147, 363)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Fax"
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(12, 424)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(268, 20)
        Me.Email.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 408)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 13)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Email Address"
        '
        'Web
        '
        Me.Web.Location = New System.Drawing.Point(12, 468)
        Me.Web.Name = "Web"
        Me.Web.Size = New System.Drawing.Size(268, 20)
        Me.Web.TabIndex = 35
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 452)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Web Address"
        '
        'Status
        '
        Me.Status.Location = New System.Drawing.Point(12, 512)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(130, 20)
        Me.Status.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 496)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Status"
        '
        'AddCustomer
        '
        Me.AcceptButton = Me.ButtonAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(293, 573)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Web)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Email)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Fax)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TermsCode)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Group)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CreditLimit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Hold)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Contact)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Country)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Zip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Address2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Address1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CustomerName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Name = "AddCustomer"
        Me.Text = "AddCustomer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomerName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents Address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Address2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Country As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Contact As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Group As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CreditLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Hold As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TermsCode As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Phone As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Fax As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Web As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Status As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class

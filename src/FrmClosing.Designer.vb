<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmClosing
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lblcounter = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txthandcash = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtcredit = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtbank = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txteasypaisa = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtonline = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtexpense = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtsupplier = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtrecovery = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtrefund = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtloan = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtdeposit = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(170, 12)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker2.TabIndex = 1
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(328, 12)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker3.TabIndex = 2
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(486, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'lblcounter
        '
        Me.lblcounter.Location = New System.Drawing.Point(12, 40)
        Me.lblcounter.Name = "lblcounter"
        Me.lblcounter.Size = New System.Drawing.Size(190, 25)
        Me.lblcounter.TabIndex = 4
        Me.lblcounter.Text = "Counter"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(320, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 25)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Total"
        '
        'txttotal
        '
        Me.txttotal.Location = New System.Drawing.Point(170, 70)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.Size = New System.Drawing.Size(150, 20)
        Me.txttotal.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(320, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(190, 25)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Cash"
        '
        'txthandcash
        '
        Me.txthandcash.Location = New System.Drawing.Point(470, 70)
        Me.txthandcash.Name = "txthandcash"
        Me.txthandcash.Size = New System.Drawing.Size(150, 20)
        Me.txthandcash.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 25)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Credit"
        '
        'txtcredit
        '
        Me.txtcredit.Location = New System.Drawing.Point(170, 100)
        Me.txtcredit.Name = "txtcredit"
        Me.txtcredit.Size = New System.Drawing.Size(150, 20)
        Me.txtcredit.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(320, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 25)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Bank"
        '
        'txtbank
        '
        Me.txtbank.Location = New System.Drawing.Point(470, 100)
        Me.txtbank.Name = "txtbank"
        Me.txtbank.Size = New System.Drawing.Size(150, 20)
        Me.txtbank.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(190, 25)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Easypaisa"
        '
        'txteasypaisa
        '
        Me.txteasypaisa.Location = New System.Drawing.Point(170, 130)
        Me.txteasypaisa.Name = "txteasypaisa"
        Me.txteasypaisa.Size = New System.Drawing.Size(150, 20)
        Me.txteasypaisa.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(320, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(190, 25)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Online"
        '
        'txtonline
        '
        Me.txtonline.Location = New System.Drawing.Point(470, 130)
        Me.txtonline.Name = "txtonline"
        Me.txtonline.Size = New System.Drawing.Size(150, 20)
        Me.txtonline.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 25)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Expense"
        '
        'txtexpense
        '
        Me.txtexpense.Location = New System.Drawing.Point(170, 160)
        Me.txtexpense.Name = "txtexpense"
        Me.txtexpense.Size = New System.Drawing.Size(150, 20)
        Me.txtexpense.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(320, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(190, 25)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Supplier"
        '
        'txtsupplier
        '
        Me.txtsupplier.Location = New System.Drawing.Point(470, 160)
        Me.txtsupplier.Name = "txtsupplier"
        Me.txtsupplier.Size = New System.Drawing.Size(150, 20)
        Me.txtsupplier.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(190, 25)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Recovery"
        '
        'txtrecovery
        '
        Me.txtrecovery.Location = New System.Drawing.Point(170, 190)
        Me.txtrecovery.Name = "txtrecovery"
        Me.txtrecovery.Size = New System.Drawing.Size(150, 20)
        Me.txtrecovery.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(320, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(190, 25)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Refund"
        '
        'txtrefund
        '
        Me.txtrefund.Location = New System.Drawing.Point(470, 190)
        Me.txtrefund.Name = "txtrefund"
        Me.txtrefund.Size = New System.Drawing.Size(150, 20)
        Me.txtrefund.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 220)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(190, 25)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Loan"
        '
        'txtloan
        '
        Me.txtloan.Location = New System.Drawing.Point(170, 220)
        Me.txtloan.Name = "txtloan"
        Me.txtloan.Size = New System.Drawing.Size(150, 20)
        Me.txtloan.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(320, 220)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(190, 25)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Deposit"
        '
        'txtdeposit
        '
        Me.txtdeposit.Location = New System.Drawing.Point(470, 220)
        Me.txtdeposit.Name = "txtdeposit"
        Me.txtdeposit.Size = New System.Drawing.Size(150, 20)
        Me.txtdeposit.TabIndex = 29
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 30)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Close Sale"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(170, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 30)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "Sales Report"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(328, 260)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 30)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Close Account"
        '
        'FrmClosing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lblcounter)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txttotal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txthandcash)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtcredit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtbank)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txteasypaisa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtonline)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtexpense)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtsupplier)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtrecovery)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtrefund)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtloan)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtdeposit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.KeyPreview = True
        Me.Name = "FrmClosing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Day Closing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblcounter As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txthandcash As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtcredit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtbank As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txteasypaisa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtonline As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtexpense As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtsupplier As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtrecovery As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtrefund As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtloan As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtdeposit As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class

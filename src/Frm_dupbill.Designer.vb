<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_dupbill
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblbno = New System.Windows.Forms.Label()
        Me.lbldt = New System.Windows.Forms.Label()
        Me.lblCName = New System.Windows.Forms.Label()
        Me.lbluser = New System.Windows.Forms.Label()
        Me.lblmode = New System.Windows.Forms.Label()
        Me.lblcntn = New System.Windows.Forms.Label()
        Me.lblcadd = New System.Windows.Forms.Label()
        Me.lblcmob = New System.Windows.Forms.Label()
        Me.lblcbal = New System.Windows.Forms.Label()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.lblpaid = New System.Windows.Forms.Label()
        Me.lblbal = New System.Windows.Forms.Label()
        Me.lblchange = New System.Windows.Forms.Label()
        Me.lbldisc = New System.Windows.Forms.Label()
        Me.lbladvtax = New System.Windows.Forms.Label()
        Me.lblnqty = New System.Windows.Forms.Label()
        Me.lblword = New System.Windows.Forms.Label()
        Me.lblfbr = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(220, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Print"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(12, 44)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(776, 300)
        Me.DataGridView1.TabIndex = 2
        '
        'lblbno
        '
        Me.lblbno.Location = New System.Drawing.Point(12, 355)
        Me.lblbno.Name = "lblbno"
        Me.lblbno.Size = New System.Drawing.Size(190, 25)
        Me.lblbno.TabIndex = 3
        Me.lblbno.Text = "Bill No"
        '
        'lbldt
        '
        Me.lbldt.Location = New System.Drawing.Point(207, 355)
        Me.lbldt.Name = "lbldt"
        Me.lbldt.Size = New System.Drawing.Size(190, 25)
        Me.lbldt.TabIndex = 4
        Me.lbldt.Text = "Date"
        '
        'lblCName
        '
        Me.lblCName.Location = New System.Drawing.Point(402, 355)
        Me.lblCName.Name = "lblCName"
        Me.lblCName.Size = New System.Drawing.Size(190, 25)
        Me.lblCName.TabIndex = 5
        Me.lblCName.Text = "Customer"
        '
        'lbluser
        '
        Me.lbluser.Location = New System.Drawing.Point(597, 355)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.Size = New System.Drawing.Size(190, 25)
        Me.lbluser.TabIndex = 6
        Me.lbluser.Text = "User"
        '
        'lblmode
        '
        Me.lblmode.Location = New System.Drawing.Point(12, 385)
        Me.lblmode.Name = "lblmode"
        Me.lblmode.Size = New System.Drawing.Size(190, 25)
        Me.lblmode.TabIndex = 7
        Me.lblmode.Text = "Mode"
        '
        'lblcntn
        '
        Me.lblcntn.Location = New System.Drawing.Point(207, 385)
        Me.lblcntn.Name = "lblcntn"
        Me.lblcntn.Size = New System.Drawing.Size(190, 25)
        Me.lblcntn.TabIndex = 8
        Me.lblcntn.Text = "NTN"
        '
        'lblcadd
        '
        Me.lblcadd.Location = New System.Drawing.Point(402, 385)
        Me.lblcadd.Name = "lblcadd"
        Me.lblcadd.Size = New System.Drawing.Size(190, 25)
        Me.lblcadd.TabIndex = 9
        Me.lblcadd.Text = "Address"
        '
        'lblcmob
        '
        Me.lblcmob.Location = New System.Drawing.Point(597, 385)
        Me.lblcmob.Name = "lblcmob"
        Me.lblcmob.Size = New System.Drawing.Size(190, 25)
        Me.lblcmob.TabIndex = 10
        Me.lblcmob.Text = "Mobile"
        '
        'lblcbal
        '
        Me.lblcbal.Location = New System.Drawing.Point(12, 415)
        Me.lblcbal.Name = "lblcbal"
        Me.lblcbal.Size = New System.Drawing.Size(190, 25)
        Me.lblcbal.TabIndex = 11
        Me.lblcbal.Text = "Balance"
        '
        'lbltotal
        '
        Me.lbltotal.Location = New System.Drawing.Point(207, 415)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(190, 25)
        Me.lbltotal.TabIndex = 12
        Me.lbltotal.Text = "Total"
        '
        'lblpaid
        '
        Me.lblpaid.Location = New System.Drawing.Point(402, 415)
        Me.lblpaid.Name = "lblpaid"
        Me.lblpaid.Size = New System.Drawing.Size(190, 25)
        Me.lblpaid.TabIndex = 13
        Me.lblpaid.Text = "Paid"
        '
        'lblbal
        '
        Me.lblbal.Location = New System.Drawing.Point(597, 415)
        Me.lblbal.Name = "lblbal"
        Me.lblbal.Size = New System.Drawing.Size(190, 25)
        Me.lblbal.TabIndex = 14
        Me.lblbal.Text = "Bal"
        '
        'lblchange
        '
        Me.lblchange.Location = New System.Drawing.Point(12, 445)
        Me.lblchange.Name = "lblchange"
        Me.lblchange.Size = New System.Drawing.Size(190, 25)
        Me.lblchange.TabIndex = 15
        Me.lblchange.Text = "Change"
        '
        'lbldisc
        '
        Me.lbldisc.Location = New System.Drawing.Point(207, 445)
        Me.lbldisc.Name = "lbldisc"
        Me.lbldisc.Size = New System.Drawing.Size(190, 25)
        Me.lbldisc.TabIndex = 16
        Me.lbldisc.Text = "Discount"
        '
        'lbladvtax
        '
        Me.lbladvtax.Location = New System.Drawing.Point(402, 445)
        Me.lbladvtax.Name = "lbladvtax"
        Me.lbladvtax.Size = New System.Drawing.Size(190, 25)
        Me.lbladvtax.TabIndex = 17
        Me.lbladvtax.Text = "Adv Tax"
        '
        'lblnqty
        '
        Me.lblnqty.Location = New System.Drawing.Point(597, 445)
        Me.lblnqty.Name = "lblnqty"
        Me.lblnqty.Size = New System.Drawing.Size(190, 25)
        Me.lblnqty.TabIndex = 18
        Me.lblnqty.Text = "Qty"
        '
        'lblword
        '
        Me.lblword.Location = New System.Drawing.Point(12, 475)
        Me.lblword.Name = "lblword"
        Me.lblword.Size = New System.Drawing.Size(190, 25)
        Me.lblword.TabIndex = 19
        Me.lblword.Text = "Words"
        '
        'lblfbr
        '
        Me.lblfbr.Location = New System.Drawing.Point(207, 475)
        Me.lblfbr.Name = "lblfbr"
        Me.lblfbr.Size = New System.Drawing.Size(190, 25)
        Me.lblfbr.TabIndex = 20
        Me.lblfbr.Text = "FBR"
        '
        'Frm_dupbill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 520)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblbno)
        Me.Controls.Add(Me.lbldt)
        Me.Controls.Add(Me.lblCName)
        Me.Controls.Add(Me.lbluser)
        Me.Controls.Add(Me.lblmode)
        Me.Controls.Add(Me.lblcntn)
        Me.Controls.Add(Me.lblcadd)
        Me.Controls.Add(Me.lblcmob)
        Me.Controls.Add(Me.lblcbal)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.lblpaid)
        Me.Controls.Add(Me.lblbal)
        Me.Controls.Add(Me.lblchange)
        Me.Controls.Add(Me.lbldisc)
        Me.Controls.Add(Me.lbladvtax)
        Me.Controls.Add(Me.lblnqty)
        Me.Controls.Add(Me.lblword)
        Me.Controls.Add(Me.lblfbr)
        Me.KeyPreview = True
        Me.Name = "Frm_dupbill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Duplicate Bill"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblbno As System.Windows.Forms.Label
    Friend WithEvents lbldt As System.Windows.Forms.Label
    Friend WithEvents lblCName As System.Windows.Forms.Label
    Friend WithEvents lbluser As System.Windows.Forms.Label
    Friend WithEvents lblmode As System.Windows.Forms.Label
    Friend WithEvents lblcntn As System.Windows.Forms.Label
    Friend WithEvents lblcadd As System.Windows.Forms.Label
    Friend WithEvents lblcmob As System.Windows.Forms.Label
    Friend WithEvents lblcbal As System.Windows.Forms.Label
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents lblpaid As System.Windows.Forms.Label
    Friend WithEvents lblbal As System.Windows.Forms.Label
    Friend WithEvents lblchange As System.Windows.Forms.Label
    Friend WithEvents lbldisc As System.Windows.Forms.Label
    Friend WithEvents lbladvtax As System.Windows.Forms.Label
    Friend WithEvents lblnqty As System.Windows.Forms.Label
    Friend WithEvents lblword As System.Windows.Forms.Label
    Friend WithEvents lblfbr As System.Windows.Forms.Label
End Class

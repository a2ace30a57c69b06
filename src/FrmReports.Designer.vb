Partial Class FrmReports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lblname = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.chkgst = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lblstatus = New System.Windows.Forms.Label()
        Me.lblclient = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblqty = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lblno = New System.Windows.Forms.Label()
        Me.txtnopro = New System.Windows.Forms.TextBox()
        Me.txtcost = New System.Windows.Forms.TextBox()
        Me.lblamount = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"Sales Report", "Purchase Report", "Stock Return Report", "Stock Report", "Damage Report", "Expiry Report", "Log Book Report", "Client Scheme Report", "Active/Dormant Clients", "Salesman Summary Report", "Raw-Material Summary"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(182, 8)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'lblname
        '
        Me.lblname.AutoSize = True
        Me.lblname.Location = New System.Drawing.Point(358, 12)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(60, 13)
        Me.lblname.TabIndex = 2
        Me.lblname.Text = ""
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(424, 8)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox3.TabIndex = 3
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(6, 36)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker1.TabIndex = 4
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(122, 36)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker2.TabIndex = 5
        '
        'chkgst
        '
        Me.chkgst.AutoSize = True
        Me.chkgst.Location = New System.Drawing.Point(238, 38)
        Me.chkgst.Name = "chkgst"
        Me.chkgst.Size = New System.Drawing.Size(45, 17)
        Me.chkgst.TabIndex = 6
        Me.chkgst.Text = "GST"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(300, 34)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Show"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(381, 34)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Print"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(462, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Upload"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(543, 34)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Save"
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = True
        Me.lblstatus.Location = New System.Drawing.Point(6, 64)
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Size = New System.Drawing.Size(300, 13)
        Me.lblstatus.TabIndex = 11
        Me.lblstatus.Text = ""
        '
        'lblclient
        '
        Me.lblclient.AutoSize = True
        Me.lblclient.Location = New System.Drawing.Point(320, 64)
        Me.lblclient.Name = "lblclient"
        Me.lblclient.Size = New System.Drawing.Size(300, 13)
        Me.lblclient.TabIndex = 12
        Me.lblclient.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 84)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1052, 476)
        Me.DataGridView1.TabIndex = 13
        '
        'lblqty
        '
        Me.lblqty.AutoSize = True
        Me.lblqty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblqty.Location = New System.Drawing.Point(6, 570)
        Me.lblqty.Name = "lblqty"
        Me.lblqty.Size = New System.Drawing.Size(40, 13)
        Me.lblqty.TabIndex = 14
        Me.lblqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtqty.Location = New System.Drawing.Point(50, 567)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(100, 20)
        Me.txtqty.TabIndex = 15
        '
        'lblno
        '
        Me.lblno.AutoSize = True
        Me.lblno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblno.Location = New System.Drawing.Point(160, 570)
        Me.lblno.Name = "lblno"
        Me.lblno.Size = New System.Drawing.Size(109, 13)
        Me.lblno.TabIndex = 16
        Me.lblno.Text = "No. of Products"
        '
        'txtnopro
        '
        Me.txtnopro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtnopro.Location = New System.Drawing.Point(273, 567)
        Me.txtnopro.Name = "txtnopro"
        Me.txtnopro.Size = New System.Drawing.Size(100, 20)
        Me.txtnopro.TabIndex = 17
        '
        'txtcost
        '
        Me.txtcost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtcost.Location = New System.Drawing.Point(383, 567)
        Me.txtcost.Name = "txtcost"
        Me.txtcost.Size = New System.Drawing.Size(100, 20)
        Me.txtcost.TabIndex = 18
        '
        'lblamount
        '
        Me.lblamount.AutoSize = True
        Me.lblamount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblamount.Location = New System.Drawing.Point(493, 570)
        Me.lblamount.Name = "lblamount"
        Me.lblamount.Size = New System.Drawing.Size(46, 13)
        Me.lblamount.TabIndex = 19
        Me.lblamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtamount.Location = New System.Drawing.Point(543, 567)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(100, 20)
        Me.txtamount.TabIndex = 20
        '
        'FrmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1064, 596)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lblamount)
        Me.Controls.Add(Me.txtcost)
        Me.Controls.Add(Me.txtnopro)
        Me.Controls.Add(Me.lblno)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lblqty)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblclient)
        Me.Controls.Add(Me.lblstatus)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkgst)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.KeyPreview = True
        Me.Name = "FrmReports"
        Me.Text = "Reports"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class FrmPOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.lblname = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.lblcuser = New System.Windows.Forms.Label()
        Me.lblcounter = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblword = New System.Windows.Forms.Label()
        Me.lblbillstatus = New System.Windows.Forms.Label()
        Me.lbllastrate = New System.Windows.Forms.Label()
        Me.lblbup = New System.Windows.Forms.Label()
        Me.lblsb_status = New System.Windows.Forms.Label()
        Me.chkprint = New System.Windows.Forms.CheckBox()
        Me.chkview = New System.Windows.Forms.CheckBox()
        Me.chkA4 = New System.Windows.Forms.CheckBox()
        Me.chk80mm = New System.Windows.Forms.CheckBox()
        Me.chkgst = New System.Windows.Forms.CheckBox()
        Me.chkschm = New System.Windows.Forms.CheckBox()
        Me.chkdisc = New System.Windows.Forms.CheckBox()
        Me.chkrp = New System.Windows.Forms.CheckBox()
        Me.chkwp = New System.Windows.Forms.CheckBox()
        Me.chkPrate = New System.Windows.Forms.CheckBox()
        Me.chkurdu = New System.Windows.Forms.CheckBox()
        Me.chksms = New System.Windows.Forms.CheckBox()
        Me.chkwa = New System.Windows.Forms.CheckBox()
        Me.chktrd = New System.Windows.Forms.CheckBox()
        Me.chkntn = New System.Windows.Forms.CheckBox()
        Me.chkms = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.btntitle = New System.Windows.Forms.Button()
        Me.imgqr = New System.Windows.Forms.PictureBox()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.lblBNo = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.lbltqty = New System.Windows.Forms.Label()
        Me.lblnqty = New System.Windows.Forms.Label()
        Me.lblgst = New System.Windows.Forms.Label()
        Me.lbldisc = New System.Windows.Forms.Label()
        Me.lbltdisc = New System.Windows.Forms.Label()
        Me.lblcarige = New System.Windows.Forms.Label()
        Me.lbladvtax = New System.Windows.Forms.Label()
        Me.lbladvhtax = New System.Windows.Forms.Label()
        Me.lblfurtax = New System.Windows.Forms.Label()
        Me.lblsm_amount = New System.Windows.Forms.Label()
        Me.txtadvtax = New System.Windows.Forms.TextBox()
        Me.txtadvhtax = New System.Windows.Forms.TextBox()
        Me.txtfurtax = New System.Windows.Forms.TextBox()
        Me.cmbstatus = New System.Windows.Forms.ComboBox()
        Me.lblsaletype = New System.Windows.Forms.Label()
        Me.cmbpaymode = New System.Windows.Forms.ComboBox()
        Me.cmbrefund = New System.Windows.Forms.ComboBox()
        Me.txtonline = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.chkautototal = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.lblid = New System.Windows.Forms.Label()
        Me.lblarea = New System.Windows.Forms.Label()
        Me.lblCName = New System.Windows.Forms.Label()
        Me.lblcbal = New System.Windows.Forms.Label()
        Me.lblcadd = New System.Windows.Forms.Label()
        Me.lblcmob = New System.Windows.Forms.Label()
        Me.lblcntn = New System.Windows.Forms.Label()
        Me.lblreg = New System.Windows.Forms.Label()
        Me.lblprovince = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripcounter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripuser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStriplevel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripfbr = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripTCA = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripCA = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripcommission = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgqr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton10, Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton4, Me.ToolStripComboBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1087, 22)
        Me.ToolStrip1.TabIndex = 0
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Search (F1)"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "Hold (F2)"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Duplicate (F3)"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Client (F4)"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Discount (F5)"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Cancel Bill (F6)"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Delete (F7)"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "Day Close (F8)"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Switch User (F9)"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Disc % (F10)"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        '
        'lblname
        '
        Me.lblname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.Location = New System.Drawing.Point(5, 26)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(516, 21)
        Me.lblname.TabIndex = 1
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.Location = New System.Drawing.Point(533, 29)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(80, 13)
        Me.lbldate.TabIndex = 2
        '
        'lbltime
        '
        Me.lbltime.AutoSize = True
        Me.lbltime.Location = New System.Drawing.Point(602, 29)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(80, 13)
        Me.lbltime.TabIndex = 3
        '
        'lblcuser
        '
        Me.lblcuser.AutoSize = True
        Me.lblcuser.Location = New System.Drawing.Point(671, 29)
        Me.lblcuser.Name = "lblcuser"
        Me.lblcuser.Size = New System.Drawing.Size(60, 13)
        Me.lblcuser.TabIndex = 4
        '
        'lblcounter
        '
        Me.lblcounter.AutoSize = True
        Me.lblcounter.Location = New System.Drawing.Point(731, 29)
        Me.lblcounter.Name = "lblcounter"
        Me.lblcounter.Size = New System.Drawing.Size(60, 13)
        Me.lblcounter.TabIndex = 5
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Visible = False
        Me.DataGridView2.Location = New System.Drawing.Point(5, 77)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(714, 258)
        Me.DataGridView2.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(5, 52)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(714, 344)
        Me.DataGridView1.TabIndex = 7
        '
        'lblword
        '
        Me.lblword.AutoSize = True
        Me.lblword.Location = New System.Drawing.Point(5, 401)
        Me.lblword.Name = "lblword"
        Me.lblword.Size = New System.Drawing.Size(830, 13)
        Me.lblword.TabIndex = 8
        '
        'lblbillstatus
        '
        Me.lblbillstatus.AutoSize = True
        Me.lblbillstatus.Location = New System.Drawing.Point(5, 416)
        Me.lblbillstatus.Name = "lblbillstatus"
        Me.lblbillstatus.Size = New System.Drawing.Size(400, 13)
        Me.lblbillstatus.TabIndex = 9
        '
        'lbllastrate
        '
        Me.lbllastrate.AutoSize = True
        Me.lbllastrate.Location = New System.Drawing.Point(361, 416)
        Me.lbllastrate.Name = "lbllastrate"
        Me.lbllastrate.Size = New System.Drawing.Size(200, 13)
        Me.lbllastrate.TabIndex = 10
        '
        'lblbup
        '
        Me.lblbup.AutoSize = True
        Me.lblbup.ForeColor = System.Drawing.Color.Red
        Me.lblbup.Location = New System.Drawing.Point(5, 432)
        Me.lblbup.Name = "lblbup"
        Me.lblbup.Size = New System.Drawing.Size(400, 13)
        Me.lblbup.TabIndex = 11
        '
        'lblsb_status
        '
        Me.lblsb_status.AutoSize = True
        Me.lblsb_status.Location = New System.Drawing.Point(361, 432)
        Me.lblsb_status.Name = "lblsb_status"
        Me.lblsb_status.Size = New System.Drawing.Size(200, 13)
        Me.lblsb_status.TabIndex = 12
        '
        'chkprint
        '
        Me.chkprint.AutoSize = True
        Me.chkprint.Location = New System.Drawing.Point(5, 449)
        Me.chkprint.Name = "chkprint"
        Me.chkprint.Size = New System.Drawing.Size(51, 15)
        Me.chkprint.TabIndex = 13
        Me.chkprint.Text = "Print"
        '
        'chkview
        '
        Me.chkview.AutoSize = True
        Me.chkview.Location = New System.Drawing.Point(61, 449)
        Me.chkview.Name = "chkview"
        Me.chkview.Size = New System.Drawing.Size(63, 15)
        Me.chkview.TabIndex = 14
        Me.chkview.Text = "Preview"
        '
        'chkA4
        '
        Me.chkA4.AutoSize = True
        Me.chkA4.Location = New System.Drawing.Point(129, 449)
        Me.chkA4.Name = "chkA4"
        Me.chkA4.Size = New System.Drawing.Size(33, 15)
        Me.chkA4.TabIndex = 15
        Me.chkA4.Text = "A4"
        '
        'chk80mm
        '
        Me.chk80mm.AutoSize = True
        Me.chk80mm.Location = New System.Drawing.Point(167, 449)
        Me.chk80mm.Name = "chk80mm"
        Me.chk80mm.Size = New System.Drawing.Size(45, 15)
        Me.chk80mm.TabIndex = 16
        Me.chk80mm.Text = "80mm"
        '
        'chkgst
        '
        Me.chkgst.AutoSize = True
        Me.chkgst.Location = New System.Drawing.Point(217, 449)
        Me.chkgst.Name = "chkgst"
        Me.chkgst.Size = New System.Drawing.Size(39, 15)
        Me.chkgst.TabIndex = 17
        Me.chkgst.Text = "GST"
        '
        'chkschm
        '
        Me.chkschm.AutoSize = True
        Me.chkschm.Location = New System.Drawing.Point(261, 449)
        Me.chkschm.Name = "chkschm"
        Me.chkschm.Size = New System.Drawing.Size(51, 15)
        Me.chkschm.TabIndex = 18
        Me.chkschm.Text = "Schem"
        '
        'chkdisc
        '
        Me.chkdisc.AutoSize = True
        Me.chkdisc.Location = New System.Drawing.Point(316, 449)
        Me.chkdisc.Name = "chkdisc"
        Me.chkdisc.Size = New System.Drawing.Size(45, 15)
        Me.chkdisc.TabIndex = 19
        Me.chkdisc.Text = "Disc"
        '
        'chkrp
        '
        Me.chkrp.AutoSize = True
        Me.chkrp.Location = New System.Drawing.Point(366, 449)
        Me.chkrp.Name = "chkrp"
        Me.chkrp.Size = New System.Drawing.Size(93, 15)
        Me.chkrp.TabIndex = 20
        Me.chkrp.Text = "Retail Price"
        '
        'chkwp
        '
        Me.chkwp.AutoSize = True
        Me.chkwp.Location = New System.Drawing.Point(464, 449)
        Me.chkwp.Name = "chkwp"
        Me.chkwp.Size = New System.Drawing.Size(111, 15)
        Me.chkwp.TabIndex = 21
        Me.chkwp.Text = "Wholesale Price"
        '
        'chkPrate
        '
        Me.chkPrate.AutoSize = True
        Me.chkPrate.Location = New System.Drawing.Point(580, 449)
        Me.chkPrate.Name = "chkPrate"
        Me.chkPrate.Size = New System.Drawing.Size(75, 15)
        Me.chkPrate.TabIndex = 22
        Me.chkPrate.Text = "Last Rate"
        '
        'chkurdu
        '
        Me.chkurdu.AutoSize = True
        Me.chkurdu.Location = New System.Drawing.Point(660, 449)
        Me.chkurdu.Name = "chkurdu"
        Me.chkurdu.Size = New System.Drawing.Size(45, 15)
        Me.chkurdu.TabIndex = 23
        Me.chkurdu.Text = "Urdu"
        '
        'chksms
        '
        Me.chksms.AutoSize = True
        Me.chksms.Location = New System.Drawing.Point(5, 468)
        Me.chksms.Name = "chksms"
        Me.chksms.Size = New System.Drawing.Size(39, 15)
        Me.chksms.TabIndex = 24
        Me.chksms.Text = "SMS"
        '
        'chkwa
        '
        Me.chkwa.AutoSize = True
        Me.chkwa.Location = New System.Drawing.Point(49, 468)
        Me.chkwa.Name = "chkwa"
        Me.chkwa.Size = New System.Drawing.Size(69, 15)
        Me.chkwa.TabIndex = 25
        Me.chkwa.Text = "WhatsApp"
        '
        'chktrd
        '
        Me.chktrd.AutoSize = True
        Me.chktrd.Location = New System.Drawing.Point(123, 468)
        Me.chktrd.Name = "chktrd"
        Me.chktrd.Size = New System.Drawing.Size(51, 15)
        Me.chktrd.TabIndex = 26
        Me.chktrd.Text = "Trade"
        '
        'chkntn
        '
        Me.chkntn.AutoSize = True
        Me.chkntn.Location = New System.Drawing.Point(179, 468)
        Me.chkntn.Name = "chkntn"
        Me.chkntn.Size = New System.Drawing.Size(39, 15)
        Me.chkntn.TabIndex = 27
        Me.chkntn.Text = "NTN"
        '
        'chkms
        '
        Me.chkms.AutoSize = True
        Me.chkms.Location = New System.Drawing.Point(223, 468)
        Me.chkms.Name = "chkms"
        Me.chkms.Size = New System.Drawing.Size(45, 15)
        Me.chkms.TabIndex = 28
        Me.chkms.Text = "Name"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(5, 490)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 26)
        Me.Button3.TabIndex = 29
        Me.Button3.Text = "Settings"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(105, 490)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 26)
        Me.Button4.TabIndex = 30
        Me.Button4.Text = "Summary"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(205, 490)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 26)
        Me.Button5.TabIndex = 31
        Me.Button5.Text = "Printer"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(304, 490)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 26)
        Me.Button6.TabIndex = 32
        Me.Button6.Text = "Quotation"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(404, 490)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 26)
        Me.Button8.TabIndex = 33
        Me.Button8.Text = "Online Booking"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(504, 490)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(95, 26)
        Me.Button15.TabIndex = 34
        Me.Button15.Text = "Dispatch"
        '
        'btntitle
        '
        Me.btntitle.Location = New System.Drawing.Point(604, 490)
        Me.btntitle.Name = "btntitle"
        Me.btntitle.Size = New System.Drawing.Size(95, 26)
        Me.btntitle.TabIndex = 35
        Me.btntitle.Text = "Title"
        '
        'imgqr
        '
        Me.imgqr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgqr.Location = New System.Drawing.Point(633, 521)
        Me.imgqr.Name = "imgqr"
        Me.imgqr.Size = New System.Drawing.Size(60, 60)
        Me.imgqr.TabIndex = 36
        '
        'pb1
        '
        Me.pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb1.Location = New System.Drawing.Point(559, 521)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(60, 60)
        Me.pb1.TabIndex = 37
        '
        'lblBNo
        '
        Me.lblBNo.AutoSize = True
        Me.lblBNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBNo.Location = New System.Drawing.Point(728, 52)
        Me.lblBNo.Name = "lblBNo"
        Me.lblBNo.Size = New System.Drawing.Size(43, 17)
        Me.lblBNo.TabIndex = 38
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(908, 52)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(95, 17)
        Me.DateTimePicker2.TabIndex = 39
        '
        'lbltotal
        '
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbltotal.Location = New System.Drawing.Point(728, 69)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(349, 41)
        Me.lbltotal.TabIndex = 40
        '
        'lbltqty
        '
        Me.lbltqty.AutoSize = True
        Me.lbltqty.Location = New System.Drawing.Point(728, 112)
        Me.lbltqty.Name = "lbltqty"
        Me.lbltqty.Size = New System.Drawing.Size(190, 13)
        Me.lbltqty.TabIndex = 41
        Me.lbltqty.Text = "0"
        '
        'lblnqty
        '
        Me.lblnqty.AutoSize = True
        Me.lblnqty.Location = New System.Drawing.Point(908, 112)
        Me.lblnqty.Name = "lblnqty"
        Me.lblnqty.Size = New System.Drawing.Size(190, 13)
        Me.lblnqty.TabIndex = 42
        Me.lblnqty.Text = "0"
        '
        'lblgst
        '
        Me.lblgst.AutoSize = True
        Me.lblgst.Location = New System.Drawing.Point(728, 127)
        Me.lblgst.Name = "lblgst"
        Me.lblgst.Size = New System.Drawing.Size(190, 13)
        Me.lblgst.TabIndex = 43
        Me.lblgst.Text = "0"
        '
        'lbldisc
        '
        Me.lbldisc.AutoSize = True
        Me.lbldisc.Location = New System.Drawing.Point(908, 127)
        Me.lbldisc.Name = "lbldisc"
        Me.lbldisc.Size = New System.Drawing.Size(190, 13)
        Me.lbldisc.TabIndex = 44
        Me.lbldisc.Text = "0"
        '
        'lbltdisc
        '
        Me.lbltdisc.AutoSize = True
        Me.lbltdisc.Location = New System.Drawing.Point(728, 143)
        Me.lbltdisc.Name = "lbltdisc"
        Me.lbltdisc.Size = New System.Drawing.Size(190, 13)
        Me.lbltdisc.TabIndex = 45
        Me.lbltdisc.Text = "0"
        '
        'lblcarige
        '
        Me.lblcarige.AutoSize = True
        Me.lblcarige.Location = New System.Drawing.Point(908, 143)
        Me.lblcarige.Name = "lblcarige"
        Me.lblcarige.Size = New System.Drawing.Size(190, 13)
        Me.lblcarige.TabIndex = 46
        Me.lblcarige.Text = "0"
        '
        'lbladvtax
        '
        Me.lbladvtax.AutoSize = True
        Me.lbladvtax.Location = New System.Drawing.Point(728, 158)
        Me.lbladvtax.Name = "lbladvtax"
        Me.lbladvtax.Size = New System.Drawing.Size(190, 13)
        Me.lbladvtax.TabIndex = 47
        Me.lbladvtax.Text = "0"
        '
        'lbladvhtax
        '
        Me.lbladvhtax.AutoSize = True
        Me.lbladvhtax.Location = New System.Drawing.Point(908, 158)
        Me.lbladvhtax.Name = "lbladvhtax"
        Me.lbladvhtax.Size = New System.Drawing.Size(190, 13)
        Me.lbladvhtax.TabIndex = 48
        Me.lbladvhtax.Text = "0"
        '
        'lblfurtax
        '
        Me.lblfurtax.AutoSize = True
        Me.lblfurtax.Location = New System.Drawing.Point(728, 174)
        Me.lblfurtax.Name = "lblfurtax"
        Me.lblfurtax.Size = New System.Drawing.Size(190, 13)
        Me.lblfurtax.TabIndex = 49
        Me.lblfurtax.Text = "0"
        '
        'lblsm_amount
        '
        Me.lblsm_amount.AutoSize = True
        Me.lblsm_amount.Location = New System.Drawing.Point(908, 174)
        Me.lblsm_amount.Name = "lblsm_amount"
        Me.lblsm_amount.Size = New System.Drawing.Size(190, 13)
        Me.lblsm_amount.TabIndex = 50
        Me.lblsm_amount.Text = "0"
        '
        'txtadvtax
        '
        Me.txtadvtax.Location = New System.Drawing.Point(728, 189)
        Me.txtadvtax.Name = "txtadvtax"
        Me.txtadvtax.Size = New System.Drawing.Size(52, 17)
        Me.txtadvtax.TabIndex = 51
        Me.txtadvtax.Text = "0"
        '
        'txtadvhtax
        '
        Me.txtadvhtax.Location = New System.Drawing.Point(788, 189)
        Me.txtadvhtax.Name = "txtadvhtax"
        Me.txtadvhtax.Size = New System.Drawing.Size(52, 17)
        Me.txtadvhtax.TabIndex = 52
        Me.txtadvhtax.Text = "0"
        '
        'txtfurtax
        '
        Me.txtfurtax.Location = New System.Drawing.Point(848, 189)
        Me.txtfurtax.Name = "txtfurtax"
        Me.txtfurtax.Size = New System.Drawing.Size(52, 17)
        Me.txtfurtax.TabIndex = 53
        Me.txtfurtax.Text = "0"
        '
        'cmbstatus
        '
        Me.cmbstatus.Items.AddRange(New Object() {"Invoice", "Quotation", "Recipe"})
        Me.cmbstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbstatus.Location = New System.Drawing.Point(728, 212)
        Me.cmbstatus.Name = "cmbstatus"
        Me.cmbstatus.Size = New System.Drawing.Size(129, 18)
        Me.cmbstatus.TabIndex = 54
        '
        'lblsaletype
        '
        Me.lblsaletype.AutoSize = True
        Me.lblsaletype.Location = New System.Drawing.Point(865, 215)
        Me.lblsaletype.Name = "lblsaletype"
        Me.lblsaletype.Size = New System.Drawing.Size(100, 13)
        Me.lblsaletype.TabIndex = 55
        '
        'cmbpaymode
        '
        Me.cmbpaymode.Items.AddRange(New Object() {"Cash", "Bank Transfer", "Easypaisa", "Credit", "Refund"})
        Me.cmbpaymode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpaymode.Location = New System.Drawing.Point(728, 235)
        Me.cmbpaymode.Name = "cmbpaymode"
        Me.cmbpaymode.Size = New System.Drawing.Size(129, 18)
        Me.cmbpaymode.TabIndex = 56
        '
        'cmbrefund
        '
        Me.cmbrefund.Location = New System.Drawing.Point(865, 235)
        Me.cmbrefund.Name = "cmbrefund"
        Me.cmbrefund.Size = New System.Drawing.Size(129, 18)
        Me.cmbrefund.TabIndex = 57
        '
        'txtonline
        '
        Me.txtonline.Location = New System.Drawing.Point(728, 258)
        Me.txtonline.Name = "txtonline"
        Me.txtonline.Size = New System.Drawing.Size(129, 17)
        Me.txtonline.TabIndex = 58
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(728, 280)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(129, 22)
        Me.TextBox2.TabIndex = 59
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(865, 280)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(129, 22)
        Me.TextBox3.TabIndex = 60
        '
        'chkautototal
        '
        Me.chkautototal.AutoSize = True
        Me.chkautototal.Location = New System.Drawing.Point(728, 308)
        Me.chkautototal.Name = "chkautototal"
        Me.chkautototal.Size = New System.Drawing.Size(81, 15)
        Me.chkautototal.TabIndex = 61
        Me.chkautototal.Text = "Auto Total"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(728, 329)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 31)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "Paid"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(836, 329)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(103, 31)
        Me.Button9.TabIndex = 63
        Me.Button9.Text = "Update"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(944, 329)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(103, 31)
        Me.Button2.TabIndex = 64
        Me.Button2.Text = "Refund"
        '
        'txtsearch
        '
        Me.txtsearch.Location = New System.Drawing.Point(728, 365)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(129, 17)
        Me.txtsearch.TabIndex = 65
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(865, 365)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(129, 18)
        Me.ComboBox1.TabIndex = 66
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(728, 389)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(215, 17)
        Me.TextBox5.TabIndex = 67
        '
        'lblid
        '
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(951, 392)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(60, 13)
        Me.lblid.TabIndex = 68
        Me.lblid.Text = "-"
        '
        'lblarea
        '
        Me.lblarea.AutoSize = True
        Me.lblarea.Location = New System.Drawing.Point(1011, 392)
        Me.lblarea.Name = "lblarea"
        Me.lblarea.Size = New System.Drawing.Size(60, 13)
        Me.lblarea.TabIndex = 69
        Me.lblarea.Text = "-"
        '
        'lblCName
        '
        Me.lblCName.AutoSize = True
        Me.lblCName.Location = New System.Drawing.Point(728, 411)
        Me.lblCName.Name = "lblCName"
        Me.lblCName.Size = New System.Drawing.Size(190, 13)
        Me.lblCName.TabIndex = 70
        '
        'lblcbal
        '
        Me.lblcbal.AutoSize = True
        Me.lblcbal.Location = New System.Drawing.Point(908, 411)
        Me.lblcbal.Name = "lblcbal"
        Me.lblcbal.Size = New System.Drawing.Size(190, 13)
        Me.lblcbal.TabIndex = 71
        Me.lblcbal.Text = "0"
        '
        'lblcadd
        '
        Me.lblcadd.AutoSize = True
        Me.lblcadd.Location = New System.Drawing.Point(728, 427)
        Me.lblcadd.Name = "lblcadd"
        Me.lblcadd.Size = New System.Drawing.Size(190, 13)
        Me.lblcadd.TabIndex = 72
        '
        'lblcmob
        '
        Me.lblcmob.AutoSize = True
        Me.lblcmob.Location = New System.Drawing.Point(908, 427)
        Me.lblcmob.Name = "lblcmob"
        Me.lblcmob.Size = New System.Drawing.Size(190, 13)
        Me.lblcmob.TabIndex = 73
        '
        'lblcntn
        '
        Me.lblcntn.AutoSize = True
        Me.lblcntn.Location = New System.Drawing.Point(728, 442)
        Me.lblcntn.Name = "lblcntn"
        Me.lblcntn.Size = New System.Drawing.Size(190, 13)
        Me.lblcntn.TabIndex = 74
        '
        'lblreg
        '
        Me.lblreg.AutoSize = True
        Me.lblreg.Location = New System.Drawing.Point(908, 442)
        Me.lblreg.Name = "lblreg"
        Me.lblreg.Size = New System.Drawing.Size(190, 13)
        Me.lblreg.TabIndex = 75
        '
        'lblprovince
        '
        Me.lblprovince.AutoSize = True
        Me.lblprovince.Location = New System.Drawing.Point(728, 458)
        Me.lblprovince.Name = "lblprovince"
        Me.lblprovince.Size = New System.Drawing.Size(190, 13)
        Me.lblprovince.TabIndex = 76
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(908, 458)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(190, 13)
        Me.Label8.TabIndex = 77
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Controls.Add(Me.ListBox1)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.Button13)
        Me.GroupBox4.Controls.Add(Me.Button14)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Visible = False
        Me.GroupBox4.Location = New System.Drawing.Point(728, 473)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(349, 129)
        Me.GroupBox4.TabIndex = 78
        Me.GroupBox4.Text = "Hold"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(5, 16)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(129, 18)
        Me.ComboBox2.TabIndex = 0
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(139, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(95, 17)
        Me.DateTimePicker1.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(5, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(129, 82)
        Me.ListBox1.TabIndex = 2
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(139, 40)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 24)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Hold"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(208, 40)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 24)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "Recall"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(277, 40)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(64, 24)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "View"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(139, 67)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(64, 24)
        Me.Button13.TabIndex = 6
        Me.Button13.Text = "Report"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(208, 67)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(64, 24)
        Me.Button14.TabIndex = 7
        Me.Button14.Text = "Delete"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(277, 67)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(64, 24)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Close"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripcounter, Me.ToolStripuser, Me.ToolStriplevel, Me.ToolStripStatusLabel8, Me.ToolStripfbr, Me.ToolStripTCA, Me.ToolStripCA, Me.ToolStripcommission, Me.ToolStripStatusLabel10})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 583)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1087, 19)
        Me.StatusStrip1.TabIndex = 79
        '
        'ToolStripcounter
        '
        Me.ToolStripcounter.Name = "ToolStripcounter"
        '
        'ToolStripuser
        '
        Me.ToolStripuser.Name = "ToolStripuser"
        '
        'ToolStriplevel
        '
        Me.ToolStriplevel.Name = "ToolStriplevel"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        '
        'ToolStripfbr
        '
        Me.ToolStripfbr.Name = "ToolStripfbr"
        '
        'ToolStripTCA
        '
        Me.ToolStripTCA.Name = "ToolStripTCA"
        '
        'ToolStripCA
        '
        Me.ToolStripCA.Name = "ToolStripCA"
        '
        'ToolStripcommission
        '
        Me.ToolStripcommission.Name = "ToolStripcommission"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'FrmPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1087, 602)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblprovince)
        Me.Controls.Add(Me.lblreg)
        Me.Controls.Add(Me.lblcntn)
        Me.Controls.Add(Me.lblcmob)
        Me.Controls.Add(Me.lblcadd)
        Me.Controls.Add(Me.lblcbal)
        Me.Controls.Add(Me.lblCName)
        Me.Controls.Add(Me.lblarea)
        Me.Controls.Add(Me.lblid)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkautototal)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.txtonline)
        Me.Controls.Add(Me.cmbrefund)
        Me.Controls.Add(Me.cmbpaymode)
        Me.Controls.Add(Me.lblsaletype)
        Me.Controls.Add(Me.cmbstatus)
        Me.Controls.Add(Me.txtfurtax)
        Me.Controls.Add(Me.txtadvhtax)
        Me.Controls.Add(Me.txtadvtax)
        Me.Controls.Add(Me.lblsm_amount)
        Me.Controls.Add(Me.lblfurtax)
        Me.Controls.Add(Me.lbladvhtax)
        Me.Controls.Add(Me.lbladvtax)
        Me.Controls.Add(Me.lblcarige)
        Me.Controls.Add(Me.lbltdisc)
        Me.Controls.Add(Me.lbldisc)
        Me.Controls.Add(Me.lblgst)
        Me.Controls.Add(Me.lblnqty)
        Me.Controls.Add(Me.lbltqty)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.lblBNo)
        Me.Controls.Add(Me.pb1)
        Me.Controls.Add(Me.imgqr)
        Me.Controls.Add(Me.btntitle)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.chkms)
        Me.Controls.Add(Me.chkntn)
        Me.Controls.Add(Me.chktrd)
        Me.Controls.Add(Me.chkwa)
        Me.Controls.Add(Me.chksms)
        Me.Controls.Add(Me.chkurdu)
        Me.Controls.Add(Me.chkPrate)
        Me.Controls.Add(Me.chkwp)
        Me.Controls.Add(Me.chkrp)
        Me.Controls.Add(Me.chkdisc)
        Me.Controls.Add(Me.chkschm)
        Me.Controls.Add(Me.chkgst)
        Me.Controls.Add(Me.chk80mm)
        Me.Controls.Add(Me.chkA4)
        Me.Controls.Add(Me.chkview)
        Me.Controls.Add(Me.chkprint)
        Me.Controls.Add(Me.lblsb_status)
        Me.Controls.Add(Me.lblbup)
        Me.Controls.Add(Me.lbllastrate)
        Me.Controls.Add(Me.lblbillstatus)
        Me.Controls.Add(Me.lblword)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblcounter)
        Me.Controls.Add(Me.lblcuser)
        Me.Controls.Add(Me.lbltime)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.ToolStrip1)
        Me.KeyPreview = True
        Me.Name = "FrmPOS"
        Me.Text = "POS"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgqr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

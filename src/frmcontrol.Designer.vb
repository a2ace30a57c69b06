<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmcontrol
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmcontrol))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkjeweler = New System.Windows.Forms.CheckBox()
        Me.chkschem = New System.Windows.Forms.CheckBox()
        Me.chkGst = New System.Windows.Forms.CheckBox()
        Me.chkA5 = New System.Windows.Forms.CheckBox()
        Me.chkA4 = New System.Windows.Forms.CheckBox()
        Me.chkthermal = New System.Windows.Forms.CheckBox()
        Me.chkdisc = New System.Windows.Forms.CheckBox()
        Me.chkAutos = New System.Windows.Forms.CheckBox()
        Me.chksno = New System.Windows.Forms.CheckBox()
        Me.chkadd = New System.Windows.Forms.CheckBox()
        Me.chkstock = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.chkscale = New System.Windows.Forms.CheckBox()
        Me.chkself = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkRrate = New System.Windows.Forms.CheckBox()
        Me.chkWrate = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ChkSMS = New System.Windows.Forms.CheckBox()
        Me.chkGstR = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbluser = New System.Windows.Forms.Label()
        Me.lblcounter = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkview = New System.Windows.Forms.CheckBox()
        Me.chkprint = New System.Windows.Forms.CheckBox()
        Me.lbllogin = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbllevel = New System.Windows.Forms.Label()
        Me.lblstatus = New System.Windows.Forms.Label()
        Me.chkfbr = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chkdiscr = New System.Windows.Forms.CheckBox()
        Me.chkdiscp = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkphbill = New System.Windows.Forms.CheckBox()
        Me.chktoken = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chksetqty = New System.Windows.Forms.CheckBox()
        Me.chkcost = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chkrider = New System.Windows.Forms.CheckBox()
        Me.chkcarriage = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Honeydew
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "POS CONTROL"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkjeweler)
        Me.GroupBox1.Controls.Add(Me.chkschem)
        Me.GroupBox1.Controls.Add(Me.chkGst)
        Me.GroupBox1.Controls.Add(Me.chkA5)
        Me.GroupBox1.Controls.Add(Me.chkA4)
        Me.GroupBox1.Controls.Add(Me.chkthermal)
        Me.GroupBox1.Controls.Add(Me.chkdisc)
        Me.GroupBox1.Controls.Add(Me.chkAutos)
        Me.GroupBox1.Controls.Add(Me.chksno)
        Me.GroupBox1.Controls.Add(Me.chkadd)
        Me.GroupBox1.Controls.Add(Me.chkstock)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 549)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Option (General)"
        '
        'chkjeweler
        '
        Me.chkjeweler.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkjeweler.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkjeweler.BackColor = System.Drawing.Color.Silver
        Me.chkjeweler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkjeweler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkjeweler.ForeColor = System.Drawing.Color.DimGray
        Me.chkjeweler.Location = New System.Drawing.Point(30, 404)
        Me.chkjeweler.Name = "chkjeweler"
        Me.chkjeweler.Size = New System.Drawing.Size(166, 45)
        Me.chkjeweler.TabIndex = 17
        Me.chkjeweler.Text = "Jeweller format"
        Me.chkjeweler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkjeweler.UseVisualStyleBackColor = False
        '
        'chkschem
        '
        Me.chkschem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkschem.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkschem.BackColor = System.Drawing.Color.Silver
        Me.chkschem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkschem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkschem.ForeColor = System.Drawing.Color.DimGray
        Me.chkschem.Location = New System.Drawing.Point(30, 498)
        Me.chkschem.Name = "chkschem"
        Me.chkschem.Size = New System.Drawing.Size(166, 45)
        Me.chkschem.TabIndex = 16
        Me.chkschem.Text = "Schem"
        Me.chkschem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkschem.UseVisualStyleBackColor = False
        '
        'chkGst
        '
        Me.chkGst.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGst.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkGst.BackColor = System.Drawing.Color.Silver
        Me.chkGst.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkGst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGst.ForeColor = System.Drawing.Color.DimGray
        Me.chkGst.Location = New System.Drawing.Point(30, 451)
        Me.chkGst.Name = "chkGst"
        Me.chkGst.Size = New System.Drawing.Size(166, 45)
        Me.chkGst.TabIndex = 9
        Me.chkGst.Text = "GST"
        Me.chkGst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkGst.UseVisualStyleBackColor = False
        '
        'chkA5
        '
        Me.chkA5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkA5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkA5.BackColor = System.Drawing.Color.Silver
        Me.chkA5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkA5.ForeColor = System.Drawing.Color.DimGray
        Me.chkA5.Location = New System.Drawing.Point(30, 356)
        Me.chkA5.Name = "chkA5"
        Me.chkA5.Size = New System.Drawing.Size(166, 45)
        Me.chkA5.TabIndex = 10
        Me.chkA5.Text = "A5"
        Me.chkA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkA5.UseVisualStyleBackColor = False
        '
        'chkA4
        '
        Me.chkA4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkA4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkA4.BackColor = System.Drawing.Color.Silver
        Me.chkA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkA4.ForeColor = System.Drawing.Color.DimGray
        Me.chkA4.Location = New System.Drawing.Point(30, 309)
        Me.chkA4.Name = "chkA4"
        Me.chkA4.Size = New System.Drawing.Size(166, 45)
        Me.chkA4.TabIndex = 11
        Me.chkA4.Text = "A4 Receipt"
        Me.chkA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkA4.UseVisualStyleBackColor = False
        '
        'chkthermal
        '
        Me.chkthermal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkthermal.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkthermal.BackColor = System.Drawing.Color.Silver
        Me.chkthermal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkthermal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkthermal.ForeColor = System.Drawing.Color.DimGray
        Me.chkthermal.Location = New System.Drawing.Point(30, 262)
        Me.chkthermal.Name = "chkthermal"
        Me.chkthermal.Size = New System.Drawing.Size(166, 45)
        Me.chkthermal.TabIndex = 12
        Me.chkthermal.Text = "Thermal Receipt"
        Me.chkthermal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkthermal.UseVisualStyleBackColor = False
        '
        'chkdisc
        '
        Me.chkdisc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkdisc.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkdisc.BackColor = System.Drawing.Color.Silver
        Me.chkdisc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkdisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkdisc.ForeColor = System.Drawing.Color.DimGray
        Me.chkdisc.Location = New System.Drawing.Point(30, 215)
        Me.chkdisc.Name = "chkdisc"
        Me.chkdisc.Size = New System.Drawing.Size(166, 45)
        Me.chkdisc.TabIndex = 13
        Me.chkdisc.Text = "Fixed Discount"
        Me.chkdisc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkdisc.UseVisualStyleBackColor = False
        '
        'chkAutos
        '
        Me.chkAutos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutos.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkAutos.BackColor = System.Drawing.Color.Silver
        Me.chkAutos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAutos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutos.ForeColor = System.Drawing.Color.DimGray
        Me.chkAutos.Location = New System.Drawing.Point(30, 168)
        Me.chkAutos.Name = "chkAutos"
        Me.chkAutos.Size = New System.Drawing.Size(166, 45)
        Me.chkAutos.TabIndex = 15
        Me.chkAutos.Text = "Autos Bill"
        Me.chkAutos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAutos.UseVisualStyleBackColor = False
        '
        'chksno
        '
        Me.chksno.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chksno.Appearance = System.Windows.Forms.Appearance.Button
        Me.chksno.BackColor = System.Drawing.Color.Silver
        Me.chksno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chksno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksno.ForeColor = System.Drawing.Color.DimGray
        Me.chksno.Location = New System.Drawing.Point(30, 121)
        Me.chksno.Name = "chksno"
        Me.chksno.Size = New System.Drawing.Size(166, 45)
        Me.chksno.TabIndex = 14
        Me.chksno.Text = "Pro Serial No"
        Me.chksno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chksno.UseVisualStyleBackColor = False
        '
        'chkadd
        '
        Me.chkadd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkadd.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkadd.BackColor = System.Drawing.Color.Silver
        Me.chkadd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkadd.ForeColor = System.Drawing.Color.DimGray
        Me.chkadd.Location = New System.Drawing.Point(30, 74)
        Me.chkadd.Name = "chkadd"
        Me.chkadd.Size = New System.Drawing.Size(166, 45)
        Me.chkadd.TabIndex = 8
        Me.chkadd.Text = "Auto Add Pro"
        Me.chkadd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkadd.UseVisualStyleBackColor = False
        '
        'chkstock
        '
        Me.chkstock.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkstock.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkstock.BackColor = System.Drawing.Color.Silver
        Me.chkstock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkstock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkstock.ForeColor = System.Drawing.Color.DimGray
        Me.chkstock.Location = New System.Drawing.Point(30, 28)
        Me.chkstock.Name = "chkstock"
        Me.chkstock.Size = New System.Drawing.Size(166, 44)
        Me.chkstock.TabIndex = 7
        Me.chkstock.Text = "Auto Manage Stock"
        Me.chkstock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkstock.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.chkscale)
        Me.GroupBox2.Controls.Add(Me.chkself)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(263, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 148)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Options (Sales)"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Chocolate
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Location = New System.Drawing.Point(200, 89)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(24, 22)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Text = "20"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkscale
        '
        Me.chkscale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkscale.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkscale.BackColor = System.Drawing.Color.Silver
        Me.chkscale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkscale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkscale.ForeColor = System.Drawing.Color.DimGray
        Me.chkscale.Location = New System.Drawing.Point(28, 74)
        Me.chkscale.Name = "chkscale"
        Me.chkscale.Size = New System.Drawing.Size(166, 45)
        Me.chkscale.TabIndex = 6
        Me.chkscale.Text = "Weight Scale"
        Me.chkscale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkscale.UseVisualStyleBackColor = False
        '
        'chkself
        '
        Me.chkself.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkself.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkself.BackColor = System.Drawing.Color.Silver
        Me.chkself.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkself.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkself.ForeColor = System.Drawing.Color.DimGray
        Me.chkself.Location = New System.Drawing.Point(28, 28)
        Me.chkself.Name = "chkself"
        Me.chkself.Size = New System.Drawing.Size(166, 44)
        Me.chkself.TabIndex = 5
        Me.chkself.Text = "Self Sales"
        Me.chkself.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkself.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkRrate)
        Me.GroupBox3.Controls.Add(Me.chkWrate)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(263, 178)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 137)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Options (Price)"
        '
        'chkRrate
        '
        Me.chkRrate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRrate.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkRrate.BackColor = System.Drawing.Color.Silver
        Me.chkRrate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRrate.ForeColor = System.Drawing.Color.DimGray
        Me.chkRrate.Location = New System.Drawing.Point(28, 75)
        Me.chkRrate.Name = "chkRrate"
        Me.chkRrate.Size = New System.Drawing.Size(166, 45)
        Me.chkRrate.TabIndex = 6
        Me.chkRrate.Text = "Retail Rate"
        Me.chkRrate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRrate.UseVisualStyleBackColor = False
        '
        'chkWrate
        '
        Me.chkWrate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkWrate.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkWrate.BackColor = System.Drawing.Color.Silver
        Me.chkWrate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWrate.ForeColor = System.Drawing.Color.DimGray
        Me.chkWrate.Location = New System.Drawing.Point(28, 28)
        Me.chkWrate.Name = "chkWrate"
        Me.chkWrate.Size = New System.Drawing.Size(166, 45)
        Me.chkWrate.TabIndex = 5
        Me.chkWrate.Text = "Whole Sale Rate"
        Me.chkWrate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkWrate.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ChkSMS)
        Me.GroupBox4.Controls.Add(Me.chkGstR)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(263, 307)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(230, 137)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Options (Services)"
        '
        'ChkSMS
        '
        Me.ChkSMS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkSMS.Appearance = System.Windows.Forms.Appearance.Button
        Me.ChkSMS.BackColor = System.Drawing.Color.Silver
        Me.ChkSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSMS.ForeColor = System.Drawing.Color.DimGray
        Me.ChkSMS.Location = New System.Drawing.Point(28, 75)
        Me.ChkSMS.Name = "ChkSMS"
        Me.ChkSMS.Size = New System.Drawing.Size(166, 45)
        Me.ChkSMS.TabIndex = 6
        Me.ChkSMS.Text = "SMS"
        Me.ChkSMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkSMS.UseVisualStyleBackColor = False
        '
        'chkGstR
        '
        Me.chkGstR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGstR.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkGstR.BackColor = System.Drawing.Color.Silver
        Me.chkGstR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkGstR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGstR.ForeColor = System.Drawing.Color.DimGray
        Me.chkGstR.Location = New System.Drawing.Point(28, 28)
        Me.chkGstR.Name = "chkGstR"
        Me.chkGstR.Size = New System.Drawing.Size(166, 45)
        Me.chkGstR.TabIndex = 5
        Me.chkGstR.Text = "Online Report"
        Me.chkGstR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkGstR.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(820, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "User Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(820, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "PC Status:"
        '
        'lbluser
        '
        Me.lbluser.AutoSize = True
        Me.lbluser.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluser.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbluser.Location = New System.Drawing.Point(906, 65)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.Size = New System.Drawing.Size(68, 16)
        Me.lbluser.TabIndex = 8
        Me.lbluser.Text = "User Name:"
        '
        'lblcounter
        '
        Me.lblcounter.AutoSize = True
        Me.lblcounter.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblcounter.Location = New System.Drawing.Point(906, 96)
        Me.lblcounter.Name = "lblcounter"
        Me.lblcounter.Size = New System.Drawing.Size(65, 16)
        Me.lblcounter.TabIndex = 9
        Me.lblcounter.Text = "PC Status:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox5.Location = New System.Drawing.Point(816, 138)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(260, 371)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "User List (Show in Admin Account)"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.Info
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(17, 21)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(237, 328)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Yellow
        Me.Button1.Image = My.Resources.Resources.update
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(933, 545)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 47)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Update"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkview)
        Me.GroupBox6.Controls.Add(Me.chkprint)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(263, 450)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(230, 137)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Options (Printer)"
        '
        'chkview
        '
        Me.chkview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkview.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkview.BackColor = System.Drawing.Color.Silver
        Me.chkview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkview.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkview.ForeColor = System.Drawing.Color.DimGray
        Me.chkview.Location = New System.Drawing.Point(28, 75)
        Me.chkview.Name = "chkview"
        Me.chkview.Size = New System.Drawing.Size(166, 45)
        Me.chkview.TabIndex = 6
        Me.chkview.Text = "Preview"
        Me.chkview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkview.UseVisualStyleBackColor = False
        '
        'chkprint
        '
        Me.chkprint.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkprint.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkprint.BackColor = System.Drawing.Color.Silver
        Me.chkprint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkprint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkprint.ForeColor = System.Drawing.Color.DimGray
        Me.chkprint.Location = New System.Drawing.Point(28, 28)
        Me.chkprint.Name = "chkprint"
        Me.chkprint.Size = New System.Drawing.Size(166, 45)
        Me.chkprint.TabIndex = 5
        Me.chkprint.Text = "Print"
        Me.chkprint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkprint.UseVisualStyleBackColor = False
        '
        'lbllogin
        '
        Me.lbllogin.AutoSize = True
        Me.lbllogin.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllogin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbllogin.Location = New System.Drawing.Point(906, 49)
        Me.lbllogin.Name = "lbllogin"
        Me.lbllogin.Size = New System.Drawing.Size(43, 16)
        Me.lbllogin.TabIndex = 15
        Me.lbllogin.Text = "Login:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(820, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Login:"
        '
        'lbllevel
        '
        Me.lbllevel.AutoSize = True
        Me.lbllevel.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllevel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbllevel.Location = New System.Drawing.Point(906, 80)
        Me.lbllevel.Name = "lbllevel"
        Me.lbllevel.Size = New System.Drawing.Size(47, 16)
        Me.lbllevel.TabIndex = 17
        Me.lbllevel.Text = "Status:"
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = True
        Me.lblstatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstatus.Location = New System.Drawing.Point(820, 81)
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Size = New System.Drawing.Size(80, 16)
        Me.lblstatus.TabIndex = 16
        Me.lblstatus.Text = "User Status:"
        '
        'chkfbr
        '
        Me.chkfbr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkfbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkfbr.ForeColor = System.Drawing.Color.Orange
        Me.chkfbr.Location = New System.Drawing.Point(816, 515)
        Me.chkfbr.Name = "chkfbr"
        Me.chkfbr.Size = New System.Drawing.Size(237, 24)
        Me.chkfbr.TabIndex = 18
        Me.chkfbr.Text = "FBR Integration Enable"
        Me.chkfbr.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkdiscr)
        Me.GroupBox7.Controls.Add(Me.chkdiscp)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(516, 38)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(236, 148)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Options (Customize Discount)"
        '
        'chkdiscr
        '
        Me.chkdiscr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkdiscr.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkdiscr.BackColor = System.Drawing.Color.Silver
        Me.chkdiscr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkdiscr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkdiscr.ForeColor = System.Drawing.Color.DimGray
        Me.chkdiscr.Location = New System.Drawing.Point(28, 74)
        Me.chkdiscr.Name = "chkdiscr"
        Me.chkdiscr.Size = New System.Drawing.Size(172, 45)
        Me.chkdiscr.TabIndex = 6
        Me.chkdiscr.Text = "Discount Rs."
        Me.chkdiscr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkdiscr.UseVisualStyleBackColor = False
        '
        'chkdiscp
        '
        Me.chkdiscp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkdiscp.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkdiscp.BackColor = System.Drawing.Color.Silver
        Me.chkdiscp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkdiscp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkdiscp.ForeColor = System.Drawing.Color.DimGray
        Me.chkdiscp.Location = New System.Drawing.Point(28, 28)
        Me.chkdiscp.Name = "chkdiscp"
        Me.chkdiscp.Size = New System.Drawing.Size(172, 44)
        Me.chkdiscp.TabIndex = 5
        Me.chkdiscp.Text = "Discount%"
        Me.chkdiscp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkdiscp.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkphbill)
        Me.GroupBox8.Controls.Add(Me.chktoken)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(516, 178)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(236, 137)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Options (Food / Pharmacy Bill)"
        '
        'chkphbill
        '
        Me.chkphbill.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkphbill.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkphbill.BackColor = System.Drawing.Color.Silver
        Me.chkphbill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkphbill.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkphbill.ForeColor = System.Drawing.Color.DimGray
        Me.chkphbill.Location = New System.Drawing.Point(28, 75)
        Me.chkphbill.Name = "chkphbill"
        Me.chkphbill.Size = New System.Drawing.Size(172, 45)
        Me.chkphbill.TabIndex = 6
        Me.chkphbill.Text = "Pharmacy Bill"
        Me.chkphbill.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkphbill.UseVisualStyleBackColor = False
        '
        'chktoken
        '
        Me.chktoken.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chktoken.Appearance = System.Windows.Forms.Appearance.Button
        Me.chktoken.BackColor = System.Drawing.Color.Silver
        Me.chktoken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chktoken.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chktoken.ForeColor = System.Drawing.Color.DimGray
        Me.chktoken.Location = New System.Drawing.Point(28, 28)
        Me.chktoken.Name = "chktoken"
        Me.chktoken.Size = New System.Drawing.Size(172, 45)
        Me.chktoken.TabIndex = 5
        Me.chktoken.Text = "Resturant POS "
        Me.chktoken.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chktoken.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chksetqty)
        Me.GroupBox9.Controls.Add(Me.chkcost)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(516, 307)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(236, 137)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Options (Price Control)"
        '
        'chksetqty
        '
        Me.chksetqty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chksetqty.Appearance = System.Windows.Forms.Appearance.Button
        Me.chksetqty.BackColor = System.Drawing.Color.Silver
        Me.chksetqty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chksetqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksetqty.ForeColor = System.Drawing.Color.DimGray
        Me.chksetqty.Location = New System.Drawing.Point(28, 75)
        Me.chksetqty.Name = "chksetqty"
        Me.chksetqty.Size = New System.Drawing.Size(172, 45)
        Me.chksetqty.TabIndex = 6
        Me.chksetqty.Text = "Set Qty"
        Me.chksetqty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chksetqty.UseVisualStyleBackColor = False
        '
        'chkcost
        '
        Me.chkcost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkcost.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkcost.BackColor = System.Drawing.Color.Silver
        Me.chkcost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkcost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkcost.ForeColor = System.Drawing.Color.DimGray
        Me.chkcost.Location = New System.Drawing.Point(28, 28)
        Me.chkcost.Name = "chkcost"
        Me.chkcost.Size = New System.Drawing.Size(172, 45)
        Me.chkcost.TabIndex = 5
        Me.chkcost.Text = "Cost Less"
        Me.chkcost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkcost.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.chkrider)
        Me.GroupBox10.Controls.Add(Me.chkcarriage)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(516, 450)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(236, 137)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Options (Aditional Charges)"
        '
        'chkrider
        '
        Me.chkrider.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkrider.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkrider.BackColor = System.Drawing.Color.Silver
        Me.chkrider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkrider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkrider.ForeColor = System.Drawing.Color.DimGray
        Me.chkrider.Location = New System.Drawing.Point(28, 75)
        Me.chkrider.Name = "chkrider"
        Me.chkrider.Size = New System.Drawing.Size(172, 45)
        Me.chkrider.TabIndex = 6
        Me.chkrider.Text = "Rider Charges"
        Me.chkrider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkrider.UseVisualStyleBackColor = False
        '
        'chkcarriage
        '
        Me.chkcarriage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkcarriage.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkcarriage.BackColor = System.Drawing.Color.Silver
        Me.chkcarriage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkcarriage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkcarriage.ForeColor = System.Drawing.Color.DimGray
        Me.chkcarriage.Location = New System.Drawing.Point(28, 28)
        Me.chkcarriage.Name = "chkcarriage"
        Me.chkcarriage.Size = New System.Drawing.Size(172, 45)
        Me.chkcarriage.TabIndex = 5
        Me.chkcarriage.Text = "Carriage Charges"
        Me.chkcarriage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkcarriage.UseVisualStyleBackColor = False
        '
        'frmcontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1095, 599)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.chkfbr)
        Me.Controls.Add(Me.lbllevel)
        Me.Controls.Add(Me.lblstatus)
        Me.Controls.Add(Me.lbllogin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.lblcounter)
        Me.Controls.Add(Me.lbluser)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmcontrol"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS Control"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents chkscale As CheckBox
    Friend WithEvents chkself As CheckBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents chkRrate As CheckBox
    Friend WithEvents chkWrate As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ChkSMS As CheckBox
    Friend WithEvents chkGstR As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lbluser As Label
    Friend WithEvents lblcounter As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents chkview As CheckBox
    Friend WithEvents chkprint As CheckBox
    Friend WithEvents chkschem As CheckBox
    Friend WithEvents chkGst As CheckBox
    Friend WithEvents chkA5 As CheckBox
    Friend WithEvents chkA4 As CheckBox
    Friend WithEvents chkthermal As CheckBox
    Friend WithEvents chkdisc As CheckBox
    Friend WithEvents chkAutos As CheckBox
    Friend WithEvents chksno As CheckBox
    Friend WithEvents chkadd As CheckBox
    Friend WithEvents chkstock As CheckBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents lbllogin As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lbllevel As Label
    Friend WithEvents lblstatus As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents chkfbr As CheckBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents chkdiscr As CheckBox
    Friend WithEvents chkdiscp As CheckBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents chkphbill As CheckBox
    Friend WithEvents chktoken As CheckBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents chksetqty As CheckBox
    Friend WithEvents chkcost As CheckBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents chkrider As CheckBox
    Friend WithEvents chkcarriage As CheckBox
    Friend WithEvents chkjeweler As CheckBox
End Class

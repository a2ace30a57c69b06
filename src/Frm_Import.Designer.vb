<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_Import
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Import))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pb = New System.Windows.Forms.ProgressBar()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.lblitem = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pdisc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pgst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sdisc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sgst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.supp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(974, 389)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Import Record"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Select Database"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(106, 64)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(461, 80)
        Me.TextBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(573, 64)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(51, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "...."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pb
        '
        Me.pb.Location = New System.Drawing.Point(106, 219)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(461, 26)
        Me.pb.TabIndex = 4
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(407, 269)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 48)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Start "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Transfer Status"
        '
        'lbltotal
        '
        Me.lbltotal.BackColor = System.Drawing.Color.Snow
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.Location = New System.Drawing.Point(103, 201)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(182, 15)
        Me.lbltotal.TabIndex = 8
        Me.lbltotal.Text = "Total Record:"
        '
        'lblitem
        '
        Me.lblitem.BackColor = System.Drawing.Color.Snow
        Me.lblitem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblitem.Location = New System.Drawing.Point(281, 201)
        Me.lblitem.Name = "lblitem"
        Me.lblitem.Size = New System.Drawing.Size(286, 15)
        Me.lblitem.TabIndex = 9
        Me.lblitem.Text = "Transfer Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 323)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(974, 66)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Excel Format"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.code, Me.Pro, Me.Des, Me.Cate, Me.cno, Me.Qty, Me.pdisc, Me.pgst, Me.sdisc, Me.sgst, Me.cost, Me.sale, Me.supp})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(3, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 5
        Me.DataGridView1.Size = New System.Drawing.Size(968, 44)
        Me.DataGridView1.TabIndex = 0
        '
        'code
        '
        Me.code.HeaderText = "Item Code"
        Me.code.Name = "code"
        Me.code.ReadOnly = True
        Me.code.Width = 70
        '
        'Pro
        '
        Me.Pro.HeaderText = "Item Name"
        Me.Pro.Name = "Pro"
        Me.Pro.ReadOnly = True
        '
        'Des
        '
        Me.Des.HeaderText = "Description"
        Me.Des.Name = "Des"
        Me.Des.ReadOnly = True
        Me.Des.Width = 90
        '
        'Cate
        '
        Me.Cate.HeaderText = "Category"
        Me.Cate.Name = "Cate"
        Me.Cate.ReadOnly = True
        Me.Cate.Width = 80
        '
        'cno
        '
        Me.cno.HeaderText = "Batch/Cate No"
        Me.cno.Name = "cno"
        Me.cno.ReadOnly = True
        Me.cno.Width = 80
        '
        'Qty
        '
        Me.Qty.HeaderText = "Qty"
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
        Me.Qty.Width = 50
        '
        'pdisc
        '
        Me.pdisc.HeaderText = "Pur Disc"
        Me.pdisc.Name = "pdisc"
        Me.pdisc.ReadOnly = True
        Me.pdisc.Width = 70
        '
        'pgst
        '
        Me.pgst.HeaderText = "Pur GST"
        Me.pgst.Name = "pgst"
        Me.pgst.ReadOnly = True
        Me.pgst.Width = 70
        '
        'sdisc
        '
        Me.sdisc.HeaderText = "Sale Disc"
        Me.sdisc.Name = "sdisc"
        Me.sdisc.ReadOnly = True
        Me.sdisc.Width = 70
        '
        'sgst
        '
        Me.sgst.HeaderText = "Sale GST"
        Me.sgst.Name = "sgst"
        Me.sgst.ReadOnly = True
        Me.sgst.Width = 70
        '
        'cost
        '
        Me.cost.HeaderText = "Cost"
        Me.cost.Name = "cost"
        Me.cost.ReadOnly = True
        Me.cost.Width = 60
        '
        'sale
        '
        Me.sale.HeaderText = "Sale Rate"
        Me.sale.Name = "sale"
        Me.sale.ReadOnly = True
        Me.sale.Width = 60
        '
        'supp
        '
        Me.supp.HeaderText = "Supplier"
        Me.supp.Name = "supp"
        Me.supp.ReadOnly = True
        Me.supp.Width = 80
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = Global.pellaBex.Net.My.Resources.Resources._7Wyq
        Me.PictureBox1.Location = New System.Drawing.Point(641, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 281)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Frm_Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(20.0!, 37.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(974, 389)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblitem)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.pb)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.MaximizeBox = False
        Me.Name = "Frm_Import"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Items "
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents pb As ProgressBar
    Friend WithEvents Button2 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents lbltotal As Label
    Friend WithEvents lblitem As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents code As DataGridViewTextBoxColumn
    Friend WithEvents Pro As DataGridViewTextBoxColumn
    Friend WithEvents Des As DataGridViewTextBoxColumn
    Friend WithEvents Cate As DataGridViewTextBoxColumn
    Friend WithEvents cno As DataGridViewTextBoxColumn
    Friend WithEvents Qty As DataGridViewTextBoxColumn
    Friend WithEvents pdisc As DataGridViewTextBoxColumn
    Friend WithEvents pgst As DataGridViewTextBoxColumn
    Friend WithEvents sdisc As DataGridViewTextBoxColumn
    Friend WithEvents sgst As DataGridViewTextBoxColumn
    Friend WithEvents cost As DataGridViewTextBoxColumn
    Friend WithEvents sale As DataGridViewTextBoxColumn
    Friend WithEvents supp As DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As PictureBox
End Class

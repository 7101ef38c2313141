<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmOrder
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmOrder))
        Me.dgdData = New System.Windows.Forms.DataGridView()
        Me.order_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.order_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cus_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prodt_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sum_order_amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sum_order_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.user_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtsum_order_price = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtorder_price = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtorder_unitprice = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbxcus_id = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtorder_id = New System.Windows.Forms.TextBox()
        Me.dtporder_date = New System.Windows.Forms.DateTimePicker()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtadmin_id = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtuser_name = New System.Windows.Forms.TextBox()
        Me.txtMode = New System.Windows.Forms.TextBox()
        Me.dgd = New System.Windows.Forms.DataGridView()
        Me.prod_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prod_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.order_amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prod_unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.order_unitprice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.order_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbxprodt_id = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxprod_id = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnAddItem = New System.Windows.Forms.PictureBox()
        Me.txtprod_unit = New System.Windows.Forms.TextBox()
        Me.btnDelItem = New System.Windows.Forms.PictureBox()
        Me.txtorder_amount = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        CType(Me.dgdData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dgd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAddItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtorder_amount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdData
        '
        Me.dgdData.AllowUserToAddRows = False
        Me.dgdData.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dgdData.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgdData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgdData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.order_id, Me.order_date, Me.cus_name, Me.prodt_name, Me.sum_order_amount, Me.sum_order_price, Me.user_name})
        Me.dgdData.Location = New System.Drawing.Point(9, 50)
        Me.dgdData.Name = "dgdData"
        Me.dgdData.ReadOnly = True
        Me.dgdData.Size = New System.Drawing.Size(1143, 201)
        Me.dgdData.TabIndex = 85
        '
        'order_id
        '
        Me.order_id.DataPropertyName = "order_id"
        Me.order_id.HeaderText = "เลขที่ใบส่งสินค้า"
        Me.order_id.Name = "order_id"
        Me.order_id.ReadOnly = True
        Me.order_id.Width = 108
        '
        'order_date
        '
        Me.order_date.DataPropertyName = "order_date"
        Me.order_date.HeaderText = "วันที่"
        Me.order_date.Name = "order_date"
        Me.order_date.ReadOnly = True
        Me.order_date.Width = 54
        '
        'cus_name
        '
        Me.cus_name.DataPropertyName = "cus_name"
        Me.cus_name.HeaderText = "ลูกค้า"
        Me.cus_name.Name = "cus_name"
        Me.cus_name.ReadOnly = True
        Me.cus_name.Width = 57
        '
        'prodt_name
        '
        Me.prodt_name.DataPropertyName = "prodt_name"
        Me.prodt_name.HeaderText = "ประเภท"
        Me.prodt_name.Name = "prodt_name"
        Me.prodt_name.ReadOnly = True
        Me.prodt_name.Width = 70
        '
        'sum_order_amount
        '
        Me.sum_order_amount.DataPropertyName = "sum_order_amount"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.sum_order_amount.DefaultCellStyle = DataGridViewCellStyle2
        Me.sum_order_amount.HeaderText = "รายการ"
        Me.sum_order_amount.Name = "sum_order_amount"
        Me.sum_order_amount.ReadOnly = True
        Me.sum_order_amount.Width = 67
        '
        'sum_order_price
        '
        Me.sum_order_price.DataPropertyName = "sum_order_price"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.sum_order_price.DefaultCellStyle = DataGridViewCellStyle3
        Me.sum_order_price.HeaderText = "ยอดขาย"
        Me.sum_order_price.Name = "sum_order_price"
        Me.sum_order_price.ReadOnly = True
        Me.sum_order_price.Width = 70
        '
        'user_name
        '
        Me.user_name.DataPropertyName = "user_name"
        Me.user_name.HeaderText = "โดย"
        Me.user_name.Name = "user_name"
        Me.user_name.ReadOnly = True
        Me.user_name.Width = 51
        '
        'btnDel
        '
        Me.btnDel.BackColor = System.Drawing.Color.White
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDel.Font = New System.Drawing.Font("TH SarabunPSK", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnDel.Image = Global.Vallerix.My.Resources.Resources.icon_del
        Me.btnDel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDel.Location = New System.Drawing.Point(813, 382)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(83, 42)
        Me.btnDel.TabIndex = 41
        Me.btnDel.Text = "ลบ"
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDel.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 20)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 18)
        Me.Label21.TabIndex = 84
        Me.Label21.Text = "เลขที่ใบส่งสินค้า"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.White
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("TH SarabunPSK", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSave.Image = Global.Vallerix.My.Resources.Resources.icon_Save
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(723, 382)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(83, 42)
        Me.btnSave.TabIndex = 39
        Me.btnSave.Text = "บันทึก"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.White
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("TH SarabunPSK", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnCancel.Image = Global.Vallerix.My.Resources.Resources.icon_cancel
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(904, 382)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(83, 42)
        Me.btnCancel.TabIndex = 42
        Me.btnCancel.Text = "ยกเลิก"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("TH SarabunPSK", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnExit.Image = Global.Vallerix.My.Resources.Resources.icon_exit
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.Location = New System.Drawing.Point(1084, 382)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(83, 42)
        Me.btnExit.TabIndex = 43
        Me.btnExit.Text = "ปิด"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox1.Controls.Add(Me.btnPrint)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnCancel)
        Me.GroupBox1.Controls.Add(Me.btnExit)
        Me.GroupBox1.Controls.Add(Me.btnDel)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1191, 700)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.White
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("TH SarabunPSK", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnPrint.Image = Global.Vallerix.My.Resources.Resources.print
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(995, 382)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(83, 42)
        Me.btnPrint.TabIndex = 45
        Me.btnPrint.Text = "พิมพ์"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Linen
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtsum_order_price)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtorder_price)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtorder_unitprice)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.dgd)
        Me.GroupBox3.Controls.Add(Me.cbxprodt_id)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.cbxprod_id)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.btnAddItem)
        Me.GroupBox3.Controls.Add(Me.txtprod_unit)
        Me.GroupBox3.Controls.Add(Me.btnDelItem)
        Me.GroupBox3.Controls.Add(Me.txtorder_amount)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 23)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1176, 356)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "รายละเอียดใบส่งของ"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(1119, 325)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.TabIndex = 193
        Me.Label7.Text = "บาท"
        '
        'txtsum_order_price
        '
        Me.txtsum_order_price.BackColor = System.Drawing.SystemColors.Info
        Me.txtsum_order_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtsum_order_price.Location = New System.Drawing.Point(964, 320)
        Me.txtsum_order_price.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsum_order_price.Name = "txtsum_order_price"
        Me.txtsum_order_price.ReadOnly = True
        Me.txtsum_order_price.Size = New System.Drawing.Size(152, 29)
        Me.txtsum_order_price.TabIndex = 192
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(908, 322)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 24)
        Me.Label6.TabIndex = 191
        Me.Label6.Text = "รวม :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(941, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 18)
        Me.Label4.TabIndex = 190
        Me.Label4.Text = "รวม :"
        '
        'txtorder_price
        '
        Me.txtorder_price.Location = New System.Drawing.Point(941, 105)
        Me.txtorder_price.Margin = New System.Windows.Forms.Padding(4)
        Me.txtorder_price.Name = "txtorder_price"
        Me.txtorder_price.Size = New System.Drawing.Size(148, 24)
        Me.txtorder_price.TabIndex = 189
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(816, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 18)
        Me.Label3.TabIndex = 188
        Me.Label3.Text = "ราคาต่อหน่วย :"
        '
        'txtorder_unitprice
        '
        Me.txtorder_unitprice.Location = New System.Drawing.Point(815, 105)
        Me.txtorder_unitprice.Margin = New System.Windows.Forms.Padding(4)
        Me.txtorder_unitprice.Name = "txtorder_unitprice"
        Me.txtorder_unitprice.ReadOnly = True
        Me.txtorder_unitprice.Size = New System.Drawing.Size(119, 24)
        Me.txtorder_unitprice.TabIndex = 187
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox5.Controls.Add(Me.cbxcus_id)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.txtorder_id)
        Me.GroupBox5.Controls.Add(Me.dtporder_date)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.txtadmin_id)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.txtuser_name)
        Me.GroupBox5.Controls.Add(Me.txtMode)
        Me.GroupBox5.Location = New System.Drawing.Point(29, 30)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(388, 284)
        Me.GroupBox5.TabIndex = 85
        Me.GroupBox5.TabStop = False
        '
        'cbxcus_id
        '
        Me.cbxcus_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxcus_id.FormattingEnabled = True
        Me.cbxcus_id.Location = New System.Drawing.Point(122, 131)
        Me.cbxcus_id.Name = "cbxcus_id"
        Me.cbxcus_id.Size = New System.Drawing.Size(240, 26)
        Me.cbxcus_id.TabIndex = 194
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(64, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 188
        Me.Label10.Text = "ลูกค้า  :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 18)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "รหัสบิลใบส่งของ :"
        '
        'txtorder_id
        '
        Me.txtorder_id.Location = New System.Drawing.Point(122, 29)
        Me.txtorder_id.Margin = New System.Windows.Forms.Padding(4)
        Me.txtorder_id.Name = "txtorder_id"
        Me.txtorder_id.ReadOnly = True
        Me.txtorder_id.Size = New System.Drawing.Size(240, 24)
        Me.txtorder_id.TabIndex = 86
        '
        'dtporder_date
        '
        Me.dtporder_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtporder_date.Location = New System.Drawing.Point(122, 97)
        Me.dtporder_date.Name = "dtporder_date"
        Me.dtporder_date.Size = New System.Drawing.Size(240, 24)
        Me.dtporder_date.TabIndex = 186
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(72, 100)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 18)
        Me.Label27.TabIndex = 185
        Me.Label27.Text = "วันที่ :"
        '
        'txtadmin_id
        '
        Me.txtadmin_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtadmin_id.Location = New System.Drawing.Point(139, 192)
        Me.txtadmin_id.MaxLength = 100
        Me.txtadmin_id.Name = "txtadmin_id"
        Me.txtadmin_id.Size = New System.Drawing.Size(69, 24)
        Me.txtadmin_id.TabIndex = 184
        Me.txtadmin_id.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.Location = New System.Drawing.Point(54, 66)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 18)
        Me.Label28.TabIndex = 183
        Me.Label28.Text = "ผู้ใช้งาน :"
        '
        'txtuser_name
        '
        Me.txtuser_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtuser_name.Location = New System.Drawing.Point(122, 63)
        Me.txtuser_name.MaxLength = 100
        Me.txtuser_name.Name = "txtuser_name"
        Me.txtuser_name.ReadOnly = True
        Me.txtuser_name.Size = New System.Drawing.Size(240, 24)
        Me.txtuser_name.TabIndex = 182
        '
        'txtMode
        '
        Me.txtMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtMode.Location = New System.Drawing.Point(214, 192)
        Me.txtMode.MaxLength = 100
        Me.txtMode.Name = "txtMode"
        Me.txtMode.Size = New System.Drawing.Size(81, 24)
        Me.txtMode.TabIndex = 50
        Me.txtMode.Visible = False
        '
        'dgd
        '
        Me.dgd.AllowUserToAddRows = False
        Me.dgd.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.dgd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.prod_id, Me.prod_name, Me.order_amount, Me.prod_unit, Me.order_unitprice, Me.order_price})
        Me.dgd.Location = New System.Drawing.Point(437, 138)
        Me.dgd.Name = "dgd"
        Me.dgd.ReadOnly = True
        Me.dgd.Size = New System.Drawing.Size(721, 176)
        Me.dgd.TabIndex = 85
        '
        'prod_id
        '
        Me.prod_id.DataPropertyName = "prod_id"
        Me.prod_id.HeaderText = "รหัส"
        Me.prod_id.Name = "prod_id"
        Me.prod_id.ReadOnly = True
        Me.prod_id.Width = 57
        '
        'prod_name
        '
        Me.prod_name.DataPropertyName = "prod_name"
        Me.prod_name.HeaderText = "ชื่อสินค้า"
        Me.prod_name.Name = "prod_name"
        Me.prod_name.ReadOnly = True
        Me.prod_name.Width = 80
        '
        'order_amount
        '
        Me.order_amount.DataPropertyName = "order_amount"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.order_amount.DefaultCellStyle = DataGridViewCellStyle5
        Me.order_amount.HeaderText = "จำนวน"
        Me.order_amount.Name = "order_amount"
        Me.order_amount.ReadOnly = True
        Me.order_amount.Width = 71
        '
        'prod_unit
        '
        Me.prod_unit.DataPropertyName = "prod_unit"
        Me.prod_unit.HeaderText = "หน่วย"
        Me.prod_unit.Name = "prod_unit"
        Me.prod_unit.ReadOnly = True
        Me.prod_unit.Width = 66
        '
        'order_unitprice
        '
        Me.order_unitprice.DataPropertyName = "order_unitprice"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.order_unitprice.DefaultCellStyle = DataGridViewCellStyle6
        Me.order_unitprice.HeaderText = "ราคาต่อหน่วย"
        Me.order_unitprice.Name = "order_unitprice"
        Me.order_unitprice.ReadOnly = True
        Me.order_unitprice.Width = 109
        '
        'order_price
        '
        Me.order_price.DataPropertyName = "order_price"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.order_price.DefaultCellStyle = DataGridViewCellStyle7
        Me.order_price.HeaderText = "รวม"
        Me.order_price.Name = "order_price"
        Me.order_price.ReadOnly = True
        Me.order_price.Width = 56
        '
        'cbxprodt_id
        '
        Me.cbxprodt_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxprodt_id.FormattingEnabled = True
        Me.cbxprodt_id.Location = New System.Drawing.Point(437, 54)
        Me.cbxprodt_id.Name = "cbxprodt_id"
        Me.cbxprodt_id.Size = New System.Drawing.Size(194, 26)
        Me.cbxprodt_id.TabIndex = 57
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(434, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 18)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "ประเภทสินค้า :"
        '
        'cbxprod_id
        '
        Me.cbxprod_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxprod_id.FormattingEnabled = True
        Me.cbxprod_id.Location = New System.Drawing.Point(441, 104)
        Me.cbxprod_id.Name = "cbxprod_id"
        Me.cbxprod_id.Size = New System.Drawing.Size(194, 26)
        Me.cbxprod_id.TabIndex = 61
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(438, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 18)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "สินค้า :"
        '
        'btnAddItem
        '
        Me.btnAddItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddItem.Image = CType(resources.GetObject("btnAddItem.Image"), System.Drawing.Image)
        Me.btnAddItem.Location = New System.Drawing.Point(1096, 106)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.Size = New System.Drawing.Size(30, 24)
        Me.btnAddItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnAddItem.TabIndex = 178
        Me.btnAddItem.TabStop = False
        '
        'txtprod_unit
        '
        Me.txtprod_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtprod_unit.Location = New System.Drawing.Point(726, 105)
        Me.txtprod_unit.MaxLength = 100
        Me.txtprod_unit.Name = "txtprod_unit"
        Me.txtprod_unit.ReadOnly = True
        Me.txtprod_unit.Size = New System.Drawing.Size(84, 24)
        Me.txtprod_unit.TabIndex = 180
        '
        'btnDelItem
        '
        Me.btnDelItem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelItem.Image = CType(resources.GetObject("btnDelItem.Image"), System.Drawing.Image)
        Me.btnDelItem.Location = New System.Drawing.Point(1132, 106)
        Me.btnDelItem.Name = "btnDelItem"
        Me.btnDelItem.Size = New System.Drawing.Size(24, 24)
        Me.btnDelItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDelItem.TabIndex = 179
        Me.btnDelItem.TabStop = False
        '
        'txtorder_amount
        '
        Me.txtorder_amount.BackColor = System.Drawing.Color.White
        Me.txtorder_amount.DecimalPlaces = 2
        Me.txtorder_amount.ForeColor = System.Drawing.Color.Black
        Me.txtorder_amount.Location = New System.Drawing.Point(641, 106)
        Me.txtorder_amount.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txtorder_amount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtorder_amount.Name = "txtorder_amount"
        Me.txtorder_amount.Size = New System.Drawing.Size(79, 24)
        Me.txtorder_amount.TabIndex = 58
        Me.txtorder_amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtorder_amount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(638, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 18)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "จำนวน :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Linen
        Me.GroupBox2.Controls.Add(Me.txtSearch)
        Me.GroupBox2.Controls.Add(Me.dgdData)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 428)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(1175, 262)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(114, 18)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(198, 22)
        Me.txtSearch.TabIndex = 86
        '
        'fmOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1217, 711)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fmOrder"
        Me.Text = "ข้อมูลใบส่งของ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgdData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.dgd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAddItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtorder_amount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgdData As System.Windows.Forms.DataGridView
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents txtMode As System.Windows.Forms.TextBox
    Friend WithEvents dgd As System.Windows.Forms.DataGridView
    Friend WithEvents cbxprodt_id As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtorder_amount As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbxprod_id As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnAddItem As System.Windows.Forms.PictureBox
    Friend WithEvents btnDelItem As System.Windows.Forms.PictureBox
    Friend WithEvents txtprod_unit As System.Windows.Forms.TextBox
    Friend WithEvents txtadmin_id As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtuser_name As System.Windows.Forms.TextBox
    Friend WithEvents dtporder_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtorder_id As System.Windows.Forms.TextBox
    Friend WithEvents txtorder_unitprice As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtorder_price As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtsum_order_price As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cbxcus_id As System.Windows.Forms.ComboBox
    Friend WithEvents prod_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prod_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prod_unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_unitprice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents order_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cus_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prodt_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sum_order_amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sum_order_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents user_name As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

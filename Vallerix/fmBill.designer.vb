<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmBill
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
        Me.dgdData = New System.Windows.Forms.DataGridView()
        Me.bill_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bill_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cus_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prodt_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bill_start = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bill_end = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sum_bill_price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.user_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbxcus_id = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpbill_end = New System.Windows.Forms.DateTimePicker()
        Me.dtpbill_start = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtsum_bill_price = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtbill_id = New System.Windows.Forms.TextBox()
        Me.dtpbill_date = New System.Windows.Forms.DateTimePicker()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtadmin_id = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtuser_name = New System.Windows.Forms.TextBox()
        Me.txtMode = New System.Windows.Forms.TextBox()
        Me.cbxprodt_id = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        CType(Me.dgdData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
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
        Me.dgdData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.bill_id, Me.bill_date, Me.cus_name, Me.prodt_name, Me.bill_start, Me.bill_end, Me.sum_bill_price, Me.user_name})
        Me.dgdData.Location = New System.Drawing.Point(9, 50)
        Me.dgdData.Name = "dgdData"
        Me.dgdData.ReadOnly = True
        Me.dgdData.Size = New System.Drawing.Size(1143, 201)
        Me.dgdData.TabIndex = 85
        '
        'bill_id
        '
        Me.bill_id.DataPropertyName = "bill_id"
        Me.bill_id.HeaderText = "เลขที่ใบเสร็จ"
        Me.bill_id.Name = "bill_id"
        Me.bill_id.ReadOnly = True
        Me.bill_id.Width = 91
        '
        'bill_date
        '
        Me.bill_date.DataPropertyName = "bill_date"
        Me.bill_date.HeaderText = "วันที่"
        Me.bill_date.Name = "bill_date"
        Me.bill_date.ReadOnly = True
        Me.bill_date.Width = 54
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
        'bill_start
        '
        Me.bill_start.DataPropertyName = "bill_start"
        Me.bill_start.HeaderText = "ระหว่างวันที่"
        Me.bill_start.Name = "bill_start"
        Me.bill_start.ReadOnly = True
        Me.bill_start.Width = 91
        '
        'bill_end
        '
        Me.bill_end.DataPropertyName = "bill_end"
        Me.bill_end.HeaderText = "ถึงวันที่"
        Me.bill_end.Name = "bill_end"
        Me.bill_end.ReadOnly = True
        Me.bill_end.Width = 66
        '
        'sum_bill_price
        '
        Me.sum_bill_price.DataPropertyName = "sum_bill_price"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.sum_bill_price.DefaultCellStyle = DataGridViewCellStyle2
        Me.sum_bill_price.HeaderText = "ยอดขาย"
        Me.sum_bill_price.Name = "sum_bill_price"
        Me.sum_bill_price.ReadOnly = True
        Me.sum_bill_price.Width = 70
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
        Me.Label21.Size = New System.Drawing.Size(77, 18)
        Me.Label21.TabIndex = 84
        Me.Label21.Text = "เลขที่ใบเสร็จ"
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
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.cbxcus_id)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.dtpbill_end)
        Me.GroupBox3.Controls.Add(Me.dtpbill_start)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtsum_bill_price)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.cbxprodt_id)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 23)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(1176, 356)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "รายละเอียดใบเสร็จ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(434, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 188
        Me.Label10.Text = "ลูกค้า  :"
        '
        'cbxcus_id
        '
        Me.cbxcus_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxcus_id.FormattingEnabled = True
        Me.cbxcus_id.Location = New System.Drawing.Point(437, 82)
        Me.cbxcus_id.Name = "cbxcus_id"
        Me.cbxcus_id.Size = New System.Drawing.Size(384, 26)
        Me.cbxcus_id.TabIndex = 194
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(647, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 18)
        Me.Label2.TabIndex = 197
        Me.Label2.Text = "ถึงวันที่ :"
        '
        'dtpbill_end
        '
        Me.dtpbill_end.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpbill_end.Location = New System.Drawing.Point(650, 190)
        Me.dtpbill_end.Name = "dtpbill_end"
        Me.dtpbill_end.Size = New System.Drawing.Size(171, 24)
        Me.dtpbill_end.TabIndex = 196
        '
        'dtpbill_start
        '
        Me.dtpbill_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpbill_start.Location = New System.Drawing.Point(441, 189)
        Me.dtpbill_start.Name = "dtpbill_start"
        Me.dtpbill_start.Size = New System.Drawing.Size(171, 24)
        Me.dtpbill_start.TabIndex = 195
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(596, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.TabIndex = 193
        Me.Label7.Text = "บาท"
        '
        'txtsum_bill_price
        '
        Me.txtsum_bill_price.BackColor = System.Drawing.SystemColors.Info
        Me.txtsum_bill_price.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtsum_bill_price.Location = New System.Drawing.Point(441, 241)
        Me.txtsum_bill_price.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsum_bill_price.Name = "txtsum_bill_price"
        Me.txtsum_bill_price.ReadOnly = True
        Me.txtsum_bill_price.Size = New System.Drawing.Size(152, 29)
        Me.txtsum_bill_price.TabIndex = 192
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(437, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 24)
        Me.Label6.TabIndex = 191
        Me.Label6.Text = "รวม :"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.txtbill_id)
        Me.GroupBox5.Controls.Add(Me.dtpbill_date)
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 18)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "เลขทึ่ใบเสร็จ :"
        '
        'txtbill_id
        '
        Me.txtbill_id.Location = New System.Drawing.Point(122, 29)
        Me.txtbill_id.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbill_id.Name = "txtbill_id"
        Me.txtbill_id.ReadOnly = True
        Me.txtbill_id.Size = New System.Drawing.Size(240, 24)
        Me.txtbill_id.TabIndex = 86
        '
        'dtpbill_date
        '
        Me.dtpbill_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.dtpbill_date.Location = New System.Drawing.Point(122, 97)
        Me.dtpbill_date.Name = "dtpbill_date"
        Me.dtpbill_date.Size = New System.Drawing.Size(240, 24)
        Me.dtpbill_date.TabIndex = 186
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
        'cbxprodt_id
        '
        Me.cbxprodt_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxprodt_id.FormattingEnabled = True
        Me.cbxprodt_id.Location = New System.Drawing.Point(437, 138)
        Me.cbxprodt_id.Name = "cbxprodt_id"
        Me.cbxprodt_id.Size = New System.Drawing.Size(384, 26)
        Me.cbxprodt_id.TabIndex = 57
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(434, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 18)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "ประเภทสินค้า :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(438, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 18)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "ระหว่างวันที่ :"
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
        'fmBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1217, 711)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "fmBill"
        Me.Text = "ข้อมูลใบเสร็จ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgdData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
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
    Friend WithEvents cbxprodt_id As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtadmin_id As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtuser_name As System.Windows.Forms.TextBox
    Friend WithEvents dtpbill_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtbill_id As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtsum_bill_price As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cbxcus_id As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpbill_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpbill_start As System.Windows.Forms.DateTimePicker
    Friend WithEvents bill_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bill_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cus_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prodt_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bill_start As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bill_end As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sum_bill_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents user_name As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repSale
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbSaleby = New System.Windows.Forms.Label()
        Me.cbxcus_id = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpend = New System.Windows.Forms.DateTimePicker()
        Me.dtpstart = New System.Windows.Forms.DateTimePicker()
        Me.cbxprodt_id = New System.Windows.Forms.ComboBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox1.Controls.Add(Me.lbSaleby)
        Me.GroupBox1.Controls.Add(Me.cbxcus_id)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dtpend)
        Me.GroupBox1.Controls.Add(Me.dtpstart)
        Me.GroupBox1.Controls.Add(Me.cbxprodt_id)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.txtSearch)
        Me.GroupBox1.Controls.Add(Me.ReportViewer1)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1173, 587)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lbSaleby
        '
        Me.lbSaleby.AutoSize = True
        Me.lbSaleby.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbSaleby.Location = New System.Drawing.Point(408, 40)
        Me.lbSaleby.Name = "lbSaleby"
        Me.lbSaleby.Size = New System.Drawing.Size(45, 18)
        Me.lbSaleby.TabIndex = 108
        Me.lbSaleby.Text = "ลูกค้า :"
        '
        'cbxcus_id
        '
        Me.cbxcus_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxcus_id.FormattingEnabled = True
        Me.cbxcus_id.Location = New System.Drawing.Point(461, 42)
        Me.cbxcus_id.Name = "cbxcus_id"
        Me.cbxcus_id.Size = New System.Drawing.Size(202, 21)
        Me.cbxcus_id.TabIndex = 107
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(91, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 18)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "ค้นหาประเภทสินค้า :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(595, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(390, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 18)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "ขายวันที่ :"
        '
        'dtpend
        '
        Me.dtpend.Location = New System.Drawing.Point(611, 13)
        Me.dtpend.Name = "dtpend"
        Me.dtpend.Size = New System.Drawing.Size(127, 20)
        Me.dtpend.TabIndex = 103
        Me.dtpend.Value = New Date(2017, 3, 16, 0, 0, 0, 0)
        '
        'dtpstart
        '
        Me.dtpstart.Location = New System.Drawing.Point(461, 13)
        Me.dtpstart.Name = "dtpstart"
        Me.dtpstart.Size = New System.Drawing.Size(127, 20)
        Me.dtpstart.TabIndex = 103
        Me.dtpstart.Value = New Date(2017, 3, 16, 23, 54, 41, 0)
        '
        'cbxprodt_id
        '
        Me.cbxprodt_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxprodt_id.FormattingEnabled = True
        Me.cbxprodt_id.Location = New System.Drawing.Point(218, 12)
        Me.cbxprodt_id.Name = "cbxprodt_id"
        Me.cbxprodt_id.Size = New System.Drawing.Size(164, 21)
        Me.cbxprodt_id.TabIndex = 102
        '
        'btnSearch
        '
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(669, 35)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(69, 30)
        Me.btnSearch.TabIndex = 100
        Me.btnSearch.Text = "ค้นหา"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(218, 41)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(164, 20)
        Me.txtSearch.TabIndex = 86
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Nothing
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Belvidor04.Report4.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(19, 76)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1147, 493)
        Me.ReportViewer1.TabIndex = 99
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(125, 45)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 18)
        Me.Label21.TabIndex = 84
        Me.Label21.Text = "เลขที่ใบเสร็จ :"
        '
        'repSale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1193, 608)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "repSale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายงานการขาย"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents cbxprodt_id As System.Windows.Forms.ComboBox
    Friend WithEvents dtpstart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpend As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbSaleby As System.Windows.Forms.Label
    Friend WithEvents cbxcus_id As System.Windows.Forms.ComboBox
End Class

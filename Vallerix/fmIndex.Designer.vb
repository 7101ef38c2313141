<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmIndex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmIndex))
        Me.btnMenu1 = New System.Windows.Forms.Button()
        Me.btnMenu3 = New System.Windows.Forms.Button()
        Me.btnMenu5 = New System.Windows.Forms.Button()
        Me.btnMenu4 = New System.Windows.Forms.Button()
        Me.btnMenu2 = New System.Windows.Forms.Button()
        Me.btnMenu6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnMenu1
        '
        Me.btnMenu1.BackColor = System.Drawing.Color.Aqua
        Me.btnMenu1.FlatAppearance.BorderColor = System.Drawing.Color.Aqua
        Me.btnMenu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu1.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnMenu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMenu1.Image = CType(resources.GetObject("btnMenu1.Image"), System.Drawing.Image)
        Me.btnMenu1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMenu1.Location = New System.Drawing.Point(97, 37)
        Me.btnMenu1.Name = "btnMenu1"
        Me.btnMenu1.Size = New System.Drawing.Size(270, 109)
        Me.btnMenu1.TabIndex = 0
        Me.btnMenu1.Text = "ข้อมูลอาหารสัตว์"
        Me.btnMenu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMenu1.UseVisualStyleBackColor = False
        '
        'btnMenu3
        '
        Me.btnMenu3.BackColor = System.Drawing.Color.Fuchsia
        Me.btnMenu3.FlatAppearance.BorderColor = System.Drawing.Color.Magenta
        Me.btnMenu3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu3.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnMenu3.Image = CType(resources.GetObject("btnMenu3.Image"), System.Drawing.Image)
        Me.btnMenu3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMenu3.Location = New System.Drawing.Point(589, 37)
        Me.btnMenu3.Name = "btnMenu3"
        Me.btnMenu3.Size = New System.Drawing.Size(270, 109)
        Me.btnMenu3.TabIndex = 2
        Me.btnMenu3.Text = "ข้อมูลประเภทสินค้า"
        Me.btnMenu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMenu3.UseVisualStyleBackColor = False
        '
        'btnMenu5
        '
        Me.btnMenu5.BackColor = System.Drawing.Color.Blue
        Me.btnMenu5.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.btnMenu5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu5.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenu5.Image = CType(resources.GetObject("btnMenu5.Image"), System.Drawing.Image)
        Me.btnMenu5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMenu5.Location = New System.Drawing.Point(97, 430)
        Me.btnMenu5.Name = "btnMenu5"
        Me.btnMenu5.Size = New System.Drawing.Size(270, 109)
        Me.btnMenu5.TabIndex = 4
        Me.btnMenu5.Text = "ใบเสร็จ"
        Me.btnMenu5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMenu5.UseVisualStyleBackColor = False
        '
        'btnMenu4
        '
        Me.btnMenu4.BackColor = System.Drawing.Color.Yellow
        Me.btnMenu4.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnMenu4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu4.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnMenu4.Image = CType(resources.GetObject("btnMenu4.Image"), System.Drawing.Image)
        Me.btnMenu4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMenu4.Location = New System.Drawing.Point(97, 298)
        Me.btnMenu4.Name = "btnMenu4"
        Me.btnMenu4.Size = New System.Drawing.Size(270, 109)
        Me.btnMenu4.TabIndex = 3
        Me.btnMenu4.Text = "ใบส่งของ"
        Me.btnMenu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMenu4.UseVisualStyleBackColor = False
        '
        'btnMenu2
        '
        Me.btnMenu2.BackColor = System.Drawing.Color.Lime
        Me.btnMenu2.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.btnMenu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu2.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnMenu2.Image = CType(resources.GetObject("btnMenu2.Image"), System.Drawing.Image)
        Me.btnMenu2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMenu2.Location = New System.Drawing.Point(97, 169)
        Me.btnMenu2.Name = "btnMenu2"
        Me.btnMenu2.Size = New System.Drawing.Size(270, 109)
        Me.btnMenu2.TabIndex = 1
        Me.btnMenu2.Text = "ข้อมูลลูกค้า"
        Me.btnMenu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMenu2.UseVisualStyleBackColor = False
        '
        'btnMenu6
        '
        Me.btnMenu6.BackColor = System.Drawing.Color.Red
        Me.btnMenu6.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnMenu6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu6.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btnMenu6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMenu6.Image = CType(resources.GetObject("btnMenu6.Image"), System.Drawing.Image)
        Me.btnMenu6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMenu6.Location = New System.Drawing.Point(589, 169)
        Me.btnMenu6.Name = "btnMenu6"
        Me.btnMenu6.Size = New System.Drawing.Size(270, 109)
        Me.btnMenu6.TabIndex = 5
        Me.btnMenu6.Text = "ข้อมูลผู้ใช้"
        Me.btnMenu6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMenu6.UseVisualStyleBackColor = False
        '
        'fmIndex
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1028, 570)
        Me.Controls.Add(Me.btnMenu6)
        Me.Controls.Add(Me.btnMenu5)
        Me.Controls.Add(Me.btnMenu4)
        Me.Controls.Add(Me.btnMenu3)
        Me.Controls.Add(Me.btnMenu2)
        Me.Controls.Add(Me.btnMenu1)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "fmIndex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnMenu1 As System.Windows.Forms.Button
    Friend WithEvents btnMenu3 As System.Windows.Forms.Button
    Friend WithEvents btnMenu5 As System.Windows.Forms.Button
    Friend WithEvents btnMenu4 As System.Windows.Forms.Button
    Friend WithEvents btnMenu2 As System.Windows.Forms.Button
    Friend WithEvents btnMenu6 As System.Windows.Forms.Button

End Class

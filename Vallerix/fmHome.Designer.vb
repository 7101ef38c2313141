<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmHome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmHome))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu1_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu1_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu1_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu6_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu6_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu6_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.userbox = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mainToolStripMenuItem, Me.menu2, Me.menu4, Me.menu5, Me.menu6, Me.menu7})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 43)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mainToolStripMenuItem
        '
        Me.mainToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu1_1, Me.menu1_2, Me.menu1_3})
        Me.mainToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainToolStripMenuItem.Image = My.Resources.Resources.Menu_merail
        Me.mainToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mainToolStripMenuItem.Name = "mainToolStripMenuItem"
        Me.mainToolStripMenuItem.Size = New System.Drawing.Size(238, 39)
        Me.mainToolStripMenuItem.Text = "จัดการข้อมูลเบื้องต้น"
        '
        'menu1_1
        '
        Me.menu1_1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu1_1.Name = "menu1_1"
        Me.menu1_1.Size = New System.Drawing.Size(251, 30)
        Me.menu1_1.Text = "ข้อมูลอาหารสัตว์"
        '
        'menu1_2
        '
        Me.menu1_2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu1_2.Name = "menu1_2"
        Me.menu1_2.Size = New System.Drawing.Size(251, 30)
        Me.menu1_2.Text = "ข้อมูลประเภทสินค้า"
        '
        'menu1_3
        '
        Me.menu1_3.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu1_3.Name = "menu1_3"
        Me.menu1_3.Size = New System.Drawing.Size(251, 30)
        Me.menu1_3.Text = "ข้อมูลผู้ใช้งานระบบ"
        '
        'menu2
        '
        Me.menu2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu2.Image = My.Resources.Resources.Menu_user
        Me.menu2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu2.Name = "menu2"
        Me.menu2.Size = New System.Drawing.Size(160, 39)
        Me.menu2.Text = "ข้อมูลลูกค้า"
        '
        'menu4
        '
        Me.menu4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu4.Image = My.Resources.Resources.Menu_sale1
        Me.menu4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu4.Name = "menu4"
        Me.menu4.Size = New System.Drawing.Size(140, 39)
        Me.menu4.Text = "ใบส่งของ"
        '
        'menu5
        '
        Me.menu5.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu5.Image = My.Resources.Resources.Menu_sale
        Me.menu5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu5.Name = "menu5"
        Me.menu5.Size = New System.Drawing.Size(122, 39)
        Me.menu5.Text = "ใบเสร็จ"
        '
        'menu6
        '
        Me.menu6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu6_1, Me.menu6_2, Me.menu6_3})
        Me.menu6.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu6.Image = My.Resources.Resources.Menu_report
        Me.menu6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu6.Name = "menu6"
        Me.menu6.Size = New System.Drawing.Size(123, 39)
        Me.menu6.Text = "รายงาน"
        '
        'menu6_1
        '
        Me.menu6_1.Name = "menu6_1"
        Me.menu6_1.Size = New System.Drawing.Size(317, 30)
        Me.menu6_1.Text = "รายงานต้นทุน"
        '
        'menu6_2
        '
        Me.menu6_2.Name = "menu6_2"
        Me.menu6_2.Size = New System.Drawing.Size(317, 30)
        Me.menu6_2.Text = "รายงานราคาขายอาหารสัตว์"
        '
        'menu6_3
        '
        Me.menu6_3.Name = "menu6_3"
        Me.menu6_3.Size = New System.Drawing.Size(317, 30)
        Me.menu6_3.Text = "รายงานกำไร"
        '
        'menu7
        '
        Me.menu7.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.menu7.Image = My.Resources.Resources.Menu_exit
        Me.menu7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menu7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menu7.Name = "menu7"
        Me.menu7.Size = New System.Drawing.Size(177, 39)
        Me.menu7.Text = "ออกจากระบบ"
        '
        'userbox
        '
        Me.userbox.AutoSize = True
        Me.userbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.userbox.Font = New System.Drawing.Font("TH SarabunPSK", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.userbox.ForeColor = System.Drawing.Color.Blue
        Me.userbox.Location = New System.Drawing.Point(990, 9)
        Me.userbox.Name = "userbox"
        Me.userbox.Size = New System.Drawing.Size(0, 25)
        Me.userbox.TabIndex = 2
        Me.userbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = False
        Me.ClientSize = New System.Drawing.Size(992, 563)
        Me.Controls.Add(Me.userbox)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fmHome"
        Me.Text = "ระบบสารสนเทศร้านขายอาหารสัตว์ สมบูรณ์"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu1_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu1_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu1_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu6_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu6_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu6_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents userbox As Label
End Class

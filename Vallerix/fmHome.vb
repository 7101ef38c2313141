''' <summary>
''' Serves as the MDI container main window. Each wired menu handler calls _function.closeAllForm,
''' then creates a new child form, sets this form as its MdiParent and shows it; the three report
''' forms are also docked to fill the client area. On load it shows fmIndex the same way, calls
''' _function.ConnectDatabase, shows the current user_name and hides menu1_2, menu1_3 and menu6
''' unless user_type is admin. The logout item returns to fmLogin.
''' </summary>
Public Class fmHome

    ''' <summary>
    ''' Runs for menu1_3 and opens fmUser.
    ''' </summary>
    Private Sub menu1_3_Click(sender As Object, e As EventArgs) Handles menu1_3.Click
        ' _function.closeAllForm is called before the child is created, so the new form is shown
        ' after whatever that call does to the forms already open; every wired handler keeps this
        ' order.
        _function.closeAllForm()
        Dim f As New fmUser
        ' Setting MdiParent before Show makes the child open inside this window rather than as a
        ' separate top-level window.
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Runs for menu1_1 and opens fmProduct.
    ''' </summary>
    Private Sub menu1_1_Click(sender As Object, e As EventArgs) Handles menu1_1.Click
        _function.closeAllForm()
        Dim f As New fmProduct
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub menu1_2_Click(sender As Object, e As EventArgs) Handles menu1_2.Click
        _function.closeAllForm()
        Dim f As New fmProducttype
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub menu7_Click(sender As Object, e As EventArgs) Handles menu7.Click
        ' Only a Yes answer logs out; No, or closing the box, leaves this window open.
        If MessageBox.Show("คุณต้องการที่จะออกจากระบบหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' fmLogin is shown through its default instance before this form closes.
            fmLogin.Show()
            Me.Close()
        End If
    End Sub

    Private Sub fmHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        _function.closeAllForm()
        ' fmIndex is shown before the database call below, so its Load handler runs first.
        Dim f As New fmIndex
        f.MdiParent = Me
        f.Show()

        _function.ConnectDatabase()
        userbox.Text = "ผู้ใช้ : " & user_name

        ' String.Equals is ordinal and case-sensitive, so a user_type of "Admin" or any other
        ' value hides menu1_2, menu1_3 and menu6.
        If Not user_type.Equals("admin") Then
            menu1_2.Visible = False
            menu1_3.Visible = False
            menu6.Visible = False
        End If

    End Sub

    Private Sub menu2_Click(sender As Object, e As EventArgs) Handles menu2.Click
        _function.closeAllForm()
        Dim f As New fmCustomer
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub SaleToolStripMenuItem_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub menu6_1_Click(sender As Object, e As EventArgs) Handles menu6_1.Click
        _function.closeAllForm()
        Dim f As New rpCost
        f.MdiParent = Me
        ' Only the report forms are docked to fill; the other children keep their designed size.
        f.Dock = DockStyle.Fill
        f.Show()
    End Sub

    Private Sub ขอมลประเภทสนคาToolStripMenuItem_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub ขอมลผจดจำหนายToolStripMenuItem_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub menu6_2_Click(sender As Object, e As EventArgs) Handles menu6_2.Click
        _function.closeAllForm()
        Dim f As New repSale
        f.MdiParent = Me
        f.Dock = DockStyle.Fill
        f.Show()
    End Sub

    Private Sub ขอมลการขายToolStripMenuItem_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub menu1_5_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub bestsale_menu_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub ลกคาประจำToolStripMenuItem_Click(sender As Object, e As EventArgs)
        _function.closeAllForm()
    End Sub

    Private Sub menu4_Click(sender As Object, e As EventArgs) Handles menu4.Click
        _function.closeAllForm()
        Dim f As New fmOrder
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub menu5_Click(sender As Object, e As EventArgs) Handles menu5.Click
        _function.closeAllForm()
        Dim f As New fmBill
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ToolStripComboBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub menu6_3_Click(sender As Object, e As EventArgs) Handles menu6_3.Click

        _function.closeAllForm()
        Dim f As New RepGain
        f.MdiParent = Me
        f.Dock = DockStyle.Fill
        f.Show()

    End Sub

End Class

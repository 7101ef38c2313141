Imports Xunit
Imports Vallerix

''' <summary>Log in, the main window, log out.</summary>
Public Class LoginTests
    Public Sub New()
        StartDatabase()
    End Sub

    <Fact>
    Public Sub AdminLogsInAndSeesName()
        ' After an accepted login the home window must be visible and show the account's prefix,
        ' first and last name. The login form must be hidden, and the start screen must be the
        ' only MDI child.
        Dim shown = Ui.Run(Sub()
                               Dim home = LogIn("admin", "admin1234")
                               Assert.True(home.Visible)
                               Assert.Equal("ผู้ใช้ : คุณผู้ดูแล ระบบ", home.userbox.Text)
                               Assert.False(Global.Vallerix.My.MyProject.Forms.fmLogin.Visible)
                               Assert.IsType(Of fmIndex)(home.MdiChildren.Single())
                           End Sub)
        ' An accepted login shows no message.
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyFieldIsRefused()
        Dim shown = Ui.Run(Sub()
                               ' A refused login opens no home window, so LogIn returns Nothing.
                               ' The three attempts are: wrong password, empty username, empty
                               ' password.
                               Assert.Null(LogIn("admin", "wrong"))
                               Assert.Null(LogIn("", "admin1234"))
                               Assert.Null(LogIn("admin", ""))
                               Assert.True(Global.Vallerix.My.MyProject.Forms.fmLogin.Visible)
                           End Sub)
        ' One text per attempt, in attempt order: wrong credentials, username required, password
        ' required.
        Assert.Equal({"username หรือ รหัสผ่าน ไม่ถูกต้อง", "โปรดกรอก username", "โปรดกรอก รหัสผ่าน"}, shown)
    End Sub

    <Fact>
    Public Sub MenusAndButtonsOpenEachScreenInsideHome()
        Ui.Run(Sub()
                   Dim home = LogIn("admin", "admin1234")
                   Dim menus As New Dictionary(Of ToolStripMenuItem, Type) From {
                       {home.menu1_1, GetType(fmProduct)}, {home.menu1_2, GetType(fmProducttype)},
                       {home.menu1_3, GetType(fmUser)}, {home.menu2, GetType(fmCustomer)},
                       {home.menu4, GetType(fmOrder)}, {home.menu5, GetType(fmBill)},
                       {home.menu6_1, GetType(rpCost)}, {home.menu6_2, GetType(repSale)},
                       {home.menu6_3, GetType(RepGain)}}
                   ' After each click exactly one undisposed MDI child must remain, and it must be
                   ' of the mapped type, so opening a screen closes the one before it.
                   For Each menu In menus
                       menu.Key.PerformClick()
                       Assert.Equal(menu.Value, home.MdiChildren.Single(Function(f) Not f.IsDisposed).GetType())
                   Next
                   Dim buttons As New Dictionary(Of String, Type) From {
                       {"btnMenu1", GetType(fmProduct)}, {"btnMenu2", GetType(fmCustomer)},
                       {"btnMenu3", GetType(fmProducttype)}, {"btnMenu4", GetType(fmOrder)},
                       {"btnMenu5", GetType(fmBill)}, {"btnMenu6", GetType(fmUser)}}
                   For Each button In buttons
                       ' A fresh start screen is shown for each button, because the previous one
                       ' is closed once its button opens another screen.
                       Dim index As New fmIndex With {.MdiParent = home}
                       index.Show()
                       CType(index.Controls.Find(button.Key, True).Single(), Button).PerformClick()
                       Assert.Equal(button.Value, home.MdiChildren.Single(Function(f) Not f.IsDisposed).GetType())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub UserAccountDoesNotSeeAdminItems()
        Ui.Run(Sub()
                   ' An account with user_type 'user' is inserted directly to check what such an
                   ' account may not see.
                   excecuteNonquery("INSERT INTO [user](user_id,prefix_name,first_name,last_name,username,password,user_type) values ('U0002','นาย','ขาย','ดี','seller','pw','user')")
                   Dim home = LogIn("seller", "pw")
                   Assert.Equal("ผู้ใช้ : นายขาย ดี", home.userbox.Text)
                   ' For this account the product types, user accounts and reports menus are
                   ' hidden, while products, customers and delivery notes stay.
                   Assert.False(home.menu1_2.Available Or home.menu1_3.Available Or home.menu6.Available)
                   Assert.True(home.menu1_1.Available And home.menu2.Available And home.menu4.Available)
                   Dim index = Screen(Of fmIndex)(home)
                   ' The start screen hides the matching buttons too.
                   Assert.False(index.btnMenu3.Visible Or index.btnMenu6.Visible)
                   Assert.True(index.btnMenu1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogoutReturnsToLoginAndClosingHomeEndsTheProgram()
        Dim shown = Ui.Run(Sub()
                               Dim home = LogIn("admin", "admin1234")
                               ' Logging out asks for confirmation, disposes the home window and
                               ' shows the login form again.
                               home.menu7.PerformClick()
                               Assert.True(home.IsDisposed)
                               Dim loginForm = Global.Vallerix.My.MyProject.Forms.fmLogin
                               Assert.True(loginForm.Visible)
                               home = LogIn("admin", "admin1234")
                               ' Closing the home window also disposes the login form, which ends
                               ' the program.
                               home.Close()
                               Assert.True(loginForm.IsDisposed)
                           End Sub)
        ' Only the logout confirmation appears; closing the home window asks nothing.
        Assert.Equal({"คุณต้องการที่จะออกจากระบบหรือไม่"}, shown)
    End Sub
End Class

Imports Xunit
Imports Vallerix

''' <summary>Product types, products, user accounts and customers.</summary>
Public Class DataScreenTests
    ''' <summary>
    ''' Expected after every accepted save; the closing assertion of each test counts accepted saves
    ''' by how often this text appears in the list from the run.
    ''' </summary>
    Private Const Saved As String = "บันทึกข้อมูลเรียบร้อยแล้ว"
    ''' <summary>
    ''' Expected when a delete is asked for. Each test deletes once, so it is always the last entry.
    ''' </summary>
    Private Const AskDelete As String = "คุณต้องการที่จะลบข้อมูลหรือไม่"

    ''' <summary>
    ''' Every test instance calls this, but StartDatabase returns at once after the first call, so
    ''' all tests in the run share one database.
    ''' </summary>
    Public Sub New()
        StartDatabase()
    End Sub

    <Fact>
    Public Sub ProductTypesListSearchSaveEditDelete()
        ' The list from the run is checked only after the run ends, against the message texts in
        ' the order the steps below should produce them.
        Dim shown = Ui.Run(Sub()
                               Dim home = LogIn("admin", "admin1234")
                               home.menu1_2.PerformClick()
                               Dim f = Screen(Of fmProducttype)(home)
                               ' The screen opens with the next id already filled in. Keeping it
                               ' lets the test check that the first accepted save takes this id
                               ' and the next record takes id + 1.
                               Dim id = f.txtProdt_id.Text
                               ' Saving with an empty name is refused with the name-required text,
                               ' and the id is not used up.
                               f.btnSave.PerformClick()
                               f.txtProdt_name.Text = "อาหารไก่"
                               f.btnSave.PerformClick()
                               ' After an accepted save the box shows the following id; for
                               ' example, an opening id of 5 becomes 6.
                               Assert.Equal(CStr(CInt(id) + 1), f.txtProdt_id.Text)
                               f.txtProdt_name.Text = "อาหารหมู"
                               f.btnSave.PerformClick()
                               f.txtSearch.Text = "ไก่"
                               ' The search runs from the Enter key raised on the box. The grid
                               ' then lists only names holding "ไก่", so "อาหารหมู" is filtered
                               ' out.
                               PressEnter(f.txtSearch)
                               Assert.Equal({"อาหารไก่"}, Column(f.dgdData, "prodt_name"))
                               ' Clicking a row loads that record back into the edit boxes, which
                               ' is why the id box returns to the first saved id.
                               ClickRow(f.dgdData, "prodt_name", "อาหารไก่")
                               Assert.Equal(id, f.txtProdt_id.Text)
                               f.txtProdt_name.Text = "อาหารไก่ไข่"
                               ' Saving while a loaded id is shown edits that record. The grid is
                               ' read again without a new search, so it has been refreshed by the
                               ' save.
                               f.btnSave.PerformClick()
                               Assert.Contains("อาหารไก่ไข่", Column(f.dgdData, "prodt_name"))
                               ClickRow(f.dgdData, "prodt_name", "อาหารหมู")
                               ' The delete shows the confirmation text. Afterwards the deleted
                               ' type is gone from the grid and the edited one is still there.
                               f.btnDel.PerformClick()
                               Assert.DoesNotContain("อาหารหมู", Column(f.dgdData, "prodt_name"))
                               Assert.Contains("อาหารไก่ไข่", Column(f.dgdData, "prodt_name"))
                           End Sub)
        ' In order: the refused empty save, three accepted saves (two inserts and one edit), then
        ' the delete confirmation.
        Assert.Equal({"โปรดกรอก ชื่อ", Saved, Saved, Saved, AskDelete}, shown)
    End Sub

    <Fact>
    Public Sub ProductsWithTypePriceCostUnitSpec()
        Dim shown = Ui.Run(Sub()
                               ' The type is inserted straight into the database with a fixed id,
                               ' so the combo box can be set by the value "501".
                               excecuteNonquery("INSERT INTO producttype(prodt_id,prodt_name) values (501,'อาหารปลา')")
                               Dim home = LogIn("admin", "admin1234")
                               home.menu1_1.PerformClick()
                               Dim f = Screen(Of fmProduct)(home)
                               f.txtprod_name.Text = "ปลาดุกเล็ก"
                               f.cbxprodt_id.SelectedValue = "501"
                               ' "12a" is not a number, so the first save is refused with the
                               ' price-must-be-a-number text. Every other box stays filled for the
                               ' retry with 350.5.
                               f.txtprod_price.Text = "12a"
                               f.txtprod_unit.Text = "กระสอบ"
                               f.txtprod_cost.Text = "280"
                               f.txtprod_spec.Text = "โปรตีน 32%"
                               f.btnSave.PerformClick()
                               f.txtprod_price.Text = "350.5"
                               f.btnSave.PerformClick()
                               f.txtSearch.Text = "ปลาดุก"
                               PressEnter(f.txtSearch)
                               Assert.Equal({"ปลาดุกเล็ก"}, Column(f.dgdData, "prod_name"))
                               ' The grid shows the type's name, not its id 501, so it joins
                               ' product rows to their type.
                               Assert.Equal({"อาหารปลา"}, Column(f.dgdData, "prodt_name"))
                               ClickRow(f.dgdData, "prod_name", "ปลาดุกเล็ก")
                               ' Clicking the row restores the combo box by value, along with the
                               ' spec and cost boxes.
                               Assert.Equal("501", f.cbxprodt_id.SelectedValue)
                               Assert.Equal("โปรตีน 32%", f.txtprod_spec.Text)
                               Assert.Equal("280", f.txtprod_cost.Text)
                               f.txtprod_price.Text = "360"
                               f.btnSave.PerformClick()
                               f.txtSearch.Text = "ปลาดุก"
                               PressEnter(f.txtSearch)
                               ' After the edit and a fresh search, the single row holds the new
                               ' price 360.
                               Assert.Equal({"360"}, Column(f.dgdData, "prod_price"))
                               ClickRow(f.dgdData, "prod_name", "ปลาดุกเล็ก")
                               f.btnDel.PerformClick()
                               Assert.DoesNotContain("ปลาดุกเล็ก", Column(f.dgdData, "prod_name"))
                           End Sub)
        ' One refused save, two accepted saves (insert and edit), then the delete confirmation.
        Assert.Equal({"โปรดกรอก ราคาสินค้าเป็นตัวเลข", Saved, Saved, AskDelete}, shown)
    End Sub

    <Fact>
    Public Sub UserAccountsRefuseATakenUsername()
        Dim shown = Ui.Run(Sub()
                               Dim home = LogIn("admin", "admin1234")
                               home.menu1_3.PerformClick()
                               Dim f = Screen(Of fmUser)(home)
                               f.cbxprefix_name.Text = "นาง"
                               f.txtfirst_name.Text = "สมศรี"
                               f.txtlast_name.Text = "ใจดี"
                               f.txtid_card.Text = "3100500123456"
                               f.cbxuser_type.Text = "user"
                               ' "admin" is the username of the account that is logged in, so this
                               ' first save is refused with the duplicate-username text before the
                               ' name is changed to "somsri".
                               f.txt_username.Text = "admin"
                               f.txt_password.Text = "pw1"
                               f.btnSave.PerformClick()
                               f.txt_username.Text = "somsri"
                               f.btnSave.PerformClick()
                               f.txtSearch.Text = "สมศรี"
                               ' This screen's search is started with its button, not with Enter.
                               f.btnSearch.PerformClick()
                               Assert.Equal({"3100500123456"}, Column(f.dgdData, "id_card"))
                               ' Rows are found by id_card because that value belongs only to this
                               ' test's account.
                               ClickRow(f.dgdData, "id_card", "3100500123456")
                               Assert.Equal("somsri", f.txt_username.Text)
                               f.txtlast_name.Text = "ใจงาม"
                               f.btnSave.PerformClick()
                               Assert.Contains("ใจงาม", Column(f.dgdData, "last_name"))
                               ClickRow(f.dgdData, "id_card", "3100500123456")
                               f.btnDel.PerformClick()
                               Assert.DoesNotContain("3100500123456", Column(f.dgdData, "id_card"))
                           End Sub)
        ' The duplicate-username refusal, then insert, edit and the delete confirmation.
        Assert.Equal({"username ซ้ำ", Saved, Saved, AskDelete}, shown)
    End Sub

    <Fact>
    Public Sub CustomersListSearchSaveEditDelete()
        Dim shown = Ui.Run(Sub()
                               Dim home = LogIn("admin", "admin1234")
                               home.menu2.PerformClick()
                               Dim f = Screen(Of fmCustomer)(home)
                               ' The customer's id is prefilled. Keeping it lets the test find the
                               ' saved customer by it and check that it is gone after the delete.
                               Dim id = f.txtCus_id.Text
                               f.txtCus_address.Text = "12 ถ.สุขุมวิท"
                               ' An address without a name is refused with the name-required text.
                               f.btnSave.PerformClick()
                               f.txtCus_name.Text = "ฟาร์มสุขใจ"
                               f.txtCus_address.Text = "12 ถ.สุขุมวิท"
                               ' The field keeps what cus_tel nvarchar(10) holds.
                               TypeKeys(f.txtCus_tel, "0812345678 ต่อ 12")
                               f.btnSave.PerformClick()
                               f.txtSearch.Text = "สุขใจ"
                               PressEnter(f.txtSearch)
                               ' The search matches part of the name, and only the new customer's
                               ' id may be listed.
                               Assert.Equal({id}, Column(f.dgdData, "cus_id"))
                               ClickRow(f.dgdData, "cus_id", id)
                               ' Of the 17 characters typed, only the first 10, "0812345678",
                               ' remain after the save and the reload.
                               Assert.Equal("0812345678", f.txtCus_tel.Text)
                               f.txtCus_tel.Text = "021234567"
                               f.btnSave.PerformClick()
                               ' The edited number shows in the grid right after the save.
                               Assert.Contains("021234567", Column(f.dgdData, "cus_tel"))
                               ClickRow(f.dgdData, "cus_id", id)
                               f.btnDel.PerformClick()
                               Assert.DoesNotContain(id, Column(f.dgdData, "cus_id"))
                           End Sub)
        ' The refused save, insert, edit, then the delete confirmation.
        Assert.Equal({"โปรดกรอก ชื่อ", Saved, Saved, AskDelete}, shown)
    End Sub
End Class

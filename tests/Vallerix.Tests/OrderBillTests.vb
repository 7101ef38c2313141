Imports Xunit
Imports Vallerix

''' <summary>Delivery notes and receipts, and their prints.</summary>
Public Class OrderBillTests
    ''' <summary>
    ''' Expected after every accepted save.
    ''' </summary>
    Private Const Saved As String = "บันทึกข้อมูลเรียบร้อยแล้ว"
    ''' <summary>
    ''' Expected when a delete is asked for; it is the last entry of each message list.
    ''' </summary>
    Private Const AskDelete As String = "คุณต้องการที่จะลบข้อมูลหรือไม่"

    Public Sub New()
        StartDatabase()
    End Sub

    <Fact>
    Public Sub DeliveryNoteLinesTotalsSaveEditPrintDelete()
        Dim id As String = Nothing
        Dim shown = Ui.Run(Sub()
                               ' Fixed ids in the 700s keep these rows apart from other tests'
                               ' rows in the shared database. Product 703 costs 100 per unit and
                               ' 704 costs 250.5.
                               excecuteNonquery("INSERT INTO customer(cus_id,cus_name) values (701,'ร้านไก่ทอง')")
                               excecuteNonquery("INSERT INTO producttype(prodt_id,prodt_name) values (702,'อาหารวัว')")
                               excecuteNonquery("INSERT INTO product(prod_id,prodt_id,prod_name,prod_price,prod_cost,prod_unit) values (703,702,'หญ้าอัด',100,60,'ก้อน')")
                               excecuteNonquery("INSERT INTO product(prod_id,prodt_id,prod_name,prod_price,prod_cost,prod_unit) values (704,702,'รำข้าว',250.5,200,'กระสอบ')")
                               Dim home = LogIn("admin", "admin1234")
                               home.menu4.PerformClick()
                               Dim f = Screen(Of fmOrder)(home)
                               ' The new note's number is prefilled. It is kept for searching and
                               ' for re-entering it later.
                               id = f.txtorder_id.Text
                               ' A save with no lines is refused with the please-specify-items
                               ' text.
                               f.btnSave.PerformClick()
                               f.cbxprodt_id.SelectedValue = "702"
                               ' Choosing a product fills in its unit from the product row.
                               f.cbxprod_id.SelectedValue = "703"
                               Assert.Equal("ก้อน", f.txtprod_unit.Text)
                               f.txtorder_amount.Value = 3
                               ' The line price is amount × unit price: 3 × 100 = 300.00, shown
                               ' with two decimals.
                               Assert.Equal("300.00", f.txtorder_price.Text)
                               ' Each add appends the current product, amount and price as a line
                               ' and updates the total.
                               Raise(f.btnAddItem, "OnClick", EventArgs.Empty)
                               f.cbxprod_id.SelectedValue = "704"
                               f.txtorder_amount.Value = 2
                               Raise(f.btnAddItem, "OnClick", EventArgs.Empty)
                               ' The total is 300 + 2 × 250.5 = 300 + 501 = 801.00.
                               Assert.Equal("801.00", f.txtsum_order_price.Text)
                               ' Lines without a customer are refused with the customer-required
                               ' text. Choosing one lets the next save through.
                               f.btnSave.PerformClick()
                               f.cbxcus_id.SelectedValue = "701"
                               f.btnSave.PerformClick()
                               ' Another workstation took this number in the same second: the save
                               ' fails, says so and changes nothing.
                               f.txtorder_id.Text = id
                               f.cbxcus_id.SelectedValue = "701"
                               f.cbxprodt_id.SelectedValue = "702"
                               f.cbxprod_id.SelectedValue = "704"
                               ' This adds product 704 a second time. Because the later total is
                               ' still 801, the refused save changed no lines.
                               Raise(f.btnAddItem, "OnClick", EventArgs.Empty)
                               ' This save shows a text other than the saved one. Only its
                               ' position, index 3, is checked, not its wording.
                               f.btnSave.PerformClick()
                               f.txtSearch.Text = id
                               PressEnter(f.txtSearch)
                               ' The list shows the stored total without decimals, as "801".
                               Assert.Equal({"801"}, Column(f.dgdData, "sum_order_price"))
                               ClickRow(f.dgdData, "order_id", id)
                               ' Clicking the note reloads both of its lines into the lower grid,
                               ' and its customer into the combo box.
                               Assert.Equal(2, f.dgd.RowCount)
                               Assert.Equal("701", f.cbxcus_id.SelectedValue)
                               ' Clicking a line and adding again with a new amount replaces that
                               ' line rather than adding a third: 5 × 100 + 501 = 1,001.00.
                               ClickRow(f.dgd, "prod_id", "703")
                               f.txtorder_amount.Value = 5
                               Raise(f.btnAddItem, "OnClick", EventArgs.Empty)
                               Assert.Equal("1,001.00", f.txtsum_order_price.Text)
                               f.btnSave.PerformClick()
                               ' The stored total is read through the vorders view, so the edit
                               ' reached the database and not only the form.
                               Assert.Equal("1001", Get_Value("select sum_order_price from vorders where order_id='" & id & "'"))
                               ClickRow(f.dgdData, "order_id", id)
                               ' Printing opens an rpOrder form for the selected note. It is found
                               ' among the open forms, not among home's MDI children.
                               f.btnPrint.PerformClick()
                               Dim print = Application.OpenForms.OfType(Of rpOrder)().Single()
                               Dim report = Rendered(print.ReportViewer1)
                               Assert.Equal("ใบส่งสินค้า", report.Title)
                               ' The total must be written out in Thai words as one thousand and
                               ' one baht.
                               Assert.Contains("หนึ่งพันเอ็ดบาทถ้วน", report.Text)
                               Assert.Equal(2, report.Rows.Count)
                               ' One report row per line; the edited line shows 500.00.
                               Assert.Contains(report.Rows, Function(r) r.Contains("หญ้าอัด") And r.Contains("500.00"))
                               f.btnDel.PerformClick()
                               Assert.DoesNotContain(id, Column(f.dgdData, "order_id"))
                               ' The HAVING clause leaves no row once the note's lines are gone,
                               ' and the expected value for that case is an empty string.
                               Assert.Equal("", Get_Value("select count(*) from orders_detail where order_id='" & id & "' having count(*) > 0"))
                           End Sub)
        ' Six texts in all: lines required, customer required, saved, the refused-clash text,
        ' saved after the edit, and the delete confirmation.
        Assert.Equal(6, shown.Count)
        Assert.NotEqual(Saved, shown(3))
        ' The clash text is removed after checking that it is not the saved text, so the rest can
        ' be compared exactly.
        shown.RemoveAt(3)
        Assert.Equal({"กรุณาระบุรายการ", "โปรดกรอก ลูกค้า", Saved, Saved, AskDelete}, shown)
    End Sub

    <Fact>
    Public Sub UserAccountListsOnlyItsOwnNotes()
        Ui.Run(Sub()
                   excecuteNonquery("INSERT INTO [user](user_id,prefix_name,first_name,last_name,username,password,user_type) values ('U0003','นาย','ส่ง','ของ','driver','pw','user')")
                   ' One note belongs to this account and one to U0001. A 'user' account's list
                   ' must hold only its own.
                   excecuteNonquery("INSERT INTO orders(order_id,order_date,user_id,cus_id,prodt_id) values ('OWN-1',getdate(),'U0003',1,1)")
                   excecuteNonquery("INSERT INTO orders(order_id,order_date,user_id,cus_id,prodt_id) values ('OTHER-1',getdate(),'U0001',1,1)")
                   Dim home = LogIn("driver", "pw")
                   home.menu4.PerformClick()
                   Assert.Equal({"OWN-1"}, Column(Screen(Of fmOrder)(home).dgdData, "order_id"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptTotalsUnbilledNotesInRangeAndLinksThem()
        Dim shown = Ui.Run(Sub()
                               excecuteNonquery("INSERT INTO customer(cus_id,cus_name) values (801,'ฟาร์มวัวนม')")
                               excecuteNonquery("INSERT INTO producttype(prodt_id,prodt_name) values (802,'อาหารแพะ')")
                               excecuteNonquery("INSERT INTO product(prod_id,prodt_id,prod_name,prod_price,prod_cost,prod_unit) values (803,802,'ใบกระถิน',40,25,'กก.')")
                               ' Each entry is id|day offset from today|amount: B-1 and B-2 are
                               ' today, B-OLD is ten days back, B-3 is today. Each gets one line
                               ' of product 803 at 40.
                               For Each note In {"B-1|0|10", "B-2|0|5", "B-OLD|-10|7", "B-3|0|3"}
                                   Dim part = note.Split("|"c)
                                   Dim day = Today.AddDays(CInt(part(1))).ToString("yyyy-MM-dd 10:00:00")
                                   excecuteNonquery("INSERT INTO orders(order_id,order_date,user_id,cus_id,prodt_id) values ('" & part(0) & "','" & day & "','U0001',801,802)")
                                   ' part(2) is a string that VB converts for the multiplication,
                                   ' giving line prices 400, 200, 280 and 120.
                                   excecuteNonquery("INSERT INTO orders_detail(order_id,order_item,prod_id,order_amount,order_unitprice,order_price) values ('" & part(0) & "',1,803," & part(2) & ",40," & part(2) * 40 & ")")
                               Next
                               ' B-3 is already on another receipt.
                               excecuteNonquery("INSERT INTO bill(bill_id,bill_date,user_id,cus_id,prodt_id,bill_start,bill_end) values ('B-OTHER',getdate(),'U0001',801,802,getdate(),getdate())")
                               ' B-3 now belongs to another receipt, so no new receipt may count
                               ' or take it.
                               excecuteNonquery("UPDATE orders SET bill_id='B-OTHER' where order_id='B-3'")
                               Dim home = LogIn("admin", "admin1234")
                               home.menu5.PerformClick()
                               Dim f = Screen(Of fmBill)(home)
                               Dim id = f.txtbill_id.Text
                               ' A save without a customer is refused with the customer-required
                               ' text.
                               f.btnSave.PerformClick()
                               f.cbxcus_id.SelectedValue = "801"
                               f.cbxprodt_id.SelectedValue = "802"
                               ' With the pickers' starting range, 600.00 = B-1 400 + B-2 200.
                               ' B-OLD lies outside the range and B-3 is already billed.
                               Assert.Equal("600.00", f.txtsum_bill_price.Text)
                               f.btnSave.PerformClick()
                               ' Saving links each counted note to the receipt's number and leaves
                               ' B-OLD unlinked.
                               Assert.Equal(id, Get_Value("select bill_id from orders where order_id='B-2'"))
                               Assert.Equal("", Get_Value("select bill_id from orders where order_id='B-OLD'"))
                               ' Another workstation took this number in the same second: the save
                               ' fails, says so and changes nothing.
                               f.txtbill_id.Text = id
                               f.cbxcus_id.SelectedValue = "801"
                               f.cbxprodt_id.SelectedValue = "802"
                               ' The refused save must leave B-2 linked to the first receipt.
                               f.btnSave.PerformClick()
                               Assert.Equal(id, Get_Value("select bill_id from orders where order_id='B-2'"))
                               f.txtSearch.Text = id
                               PressEnter(f.txtSearch)
                               ' The list shows the stored total without decimals.
                               Assert.Equal({"600"}, Column(f.dgdData, "sum_bill_price"))
                               ClickRow(f.dgdData, "bill_id", id)
                               ' Clicking the receipt reloads its total.
                               Assert.Equal("600.00", f.txtsum_bill_price.Text)
                               f.dtpbill_start.Value = Today.AddDays(-10)
                               ' After the start date moves ten days back, the close-up event
                               ' recounts: 600 + 280 = 880.00, and B-3 is still left out.
                               Raise(f.dtpbill_start, "OnCloseUp", EventArgs.Empty)
                               Assert.Equal("880.00", f.txtsum_bill_price.Text)
                               ' Saving the edited range links B-OLD as well, while B-3 keeps
                               ' B-OTHER.
                               f.btnSave.PerformClick()
                               Assert.Equal(id, Get_Value("select bill_id from orders where order_id='B-OLD'"))
                               Assert.Equal("B-OTHER", Get_Value("select bill_id from orders where order_id='B-3'"))
                               ' The pickers moved on; clicking the receipt brings back its own dates.
                               f.dtpbill_start.Value = Today
                               ClickRow(f.dgdData, "bill_id", id)
                               ' B-OLD stays linked after this save, so the reloaded start date
                               ' still reaches ten days back.
                               f.btnSave.PerformClick()
                               Assert.Equal(id, Get_Value("select bill_id from orders where order_id='B-OLD'"))
                               ClickRow(f.dgdData, "bill_id", id)
                               f.btnPrint.PerformClick()
                               Dim report = Rendered(Application.OpenForms.OfType(Of rpBill)().Single().ReportViewer1)
                               Assert.Equal("ใบเสร็จรับเงิน", report.Title)
                               ' The total must be written out in Thai words as eight hundred and
                               ' eighty baht.
                               Assert.Contains("แปดร้อยแปดสิบบาทถ้วน", report.Text)
                               Assert.Contains(report.Rows, Function(r) r.Contains("ฟาร์มวัวนม") And r.Contains("880.00"))
                               ' Deleting the receipt clears the links of its notes.
                               f.btnDel.PerformClick()
                               Assert.DoesNotContain(id, Column(f.dgdData, "bill_id"))
                               ' Its notes are free for another receipt, with their lines.
                               Assert.Equal("", Get_Value("select bill_id from orders where order_id='B-OLD'"))
                               ' B-OLD's line survives the delete: its total is still 7 × 40 =
                               ' 280.
                               Assert.Equal("280", Get_Value("select sum_order_price from vorders where order_id='B-OLD'"))
                               Assert.Equal("B-OTHER", Get_Value("select bill_id from orders where order_id='B-3'"))
                           End Sub)
        ' Six texts in all: customer required, saved, the refused-clash text, two saves after
        ' edits, and the delete confirmation.
        Assert.Equal(6, shown.Count)
        Assert.NotEqual(Saved, shown(2))
        ' The clash text at index 2 is removed after checking it is not the saved text.
        shown.RemoveAt(2)
        Assert.Equal({"โปรดกรอก ลูกค้า", Saved, Saved, Saved, AskDelete}, shown)
    End Sub
End Class

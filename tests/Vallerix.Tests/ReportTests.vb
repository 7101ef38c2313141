Imports Xunit
Imports Vallerix

''' <summary>
''' The cost, sales and profit reports over the receipts, with each filter alone and all empty.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Shared because xUnit makes a new instance for each test, so the receipts below are inserted
    ''' only once per run.
    ''' </summary>
    Private Shared ready As Boolean

    Public Sub New()
        StartDatabase()
        If ready Then Return
        ready = True
        ' R-1: 5 March 2026, price 1000, cost 600; R-2: 10 April 2026, price 500, cost 450.
        Ui.Run(Sub()
                   ' Each row is id|date|customer id|type id|price|cost. The type id is also used
                   ' as the product id.
                   For Each row In {"R-1|2026-03-05|901|902|1000|600", "R-2|2026-04-10|903|904|500|450"}
                       Dim p = row.Split("|"c)
                       excecuteNonquery("INSERT INTO customer(cus_id,cus_name) values (" & p(2) & ",'ลูกค้า" & p(0) & "')")
                       excecuteNonquery("INSERT INTO producttype(prodt_id,prodt_name) values (" & p(3) & ",'ประเภท" & p(0) & "')")
                       excecuteNonquery("INSERT INTO product(prod_id,prodt_id,prod_name,prod_price,prod_cost,prod_unit) values (" & p(3) & "," & p(3) & ",'สินค้า'," & p(4) & "," & p(5) & ",'ถุง')")
                       excecuteNonquery("INSERT INTO bill(bill_id,bill_date,user_id,cus_id,prodt_id,bill_start,bill_end) values ('" & p(0) & "','" & p(1) & " 09:00:00','U0001'," & p(2) & "," & p(3) & ",'" & p(1) & "','" & p(1) & "')")
                       ' Each receipt has one note with one line of amount 1, so its sales total
                       ' equals the product's price.
                       excecuteNonquery("INSERT INTO orders(order_id,order_date,user_id,cus_id,prodt_id,bill_id) values ('O" & p(0) & "','" & p(1) & " 08:00:00','U0001'," & p(2) & "," & p(3) & ",'" & p(0) & "')")
                       excecuteNonquery("INSERT INTO orders_detail(order_id,order_item,prod_id,order_amount,order_unitprice,order_price) values ('O" & p(0) & "',1," & p(3) & ",1," & p(4) & "," & p(4) & ")")
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Opens the report from its menu and returns, for all empty and then each filter alone, the
    ''' rows of R-1 and R-2 that it shows, and the date line.
    ''' </summary>
    Private Shared Function Filtered(Of T As Form)(menu As Func(Of fmHome, ToolStripMenuItem)) As List(Of String)
        ' Gets one entry per look: the R- rows joined by " / ", then " # " and the trimmed date
        ' line.
        Dim seen As New List(Of String)
        Ui.Run(Sub()
                   Dim home = LogIn("admin", "admin1234")
                   menu(home).PerformClick()
                   Dim f As Form = Screen(Of T)(home)
                   Dim find = Function(name As String) f.Controls.Find(name, True).Single()
                   Dim search = CType(find("btnSearch"), Button)
                   Dim keyword = find("txtSearch")
                   Dim type = CType(find("cbxprodt_id"), ComboBox)
                   Dim customer = CType(find("cbxcus_id"), ComboBox)
                   Dim start = CType(find("dtpstart"), DateTimePicker)
                   Dim finish = CType(find("dtpend"), DateTimePicker)
                   Dim look = Sub()
                                  Dim report = Rendered(find("ReportViewer1"))
                                  ' Only rows starting with "R-" are kept, so receipts from other
                                  ' tests in the shared database don't change the entry.
                                  seen.Add(String.Join(" / ", report.Rows.Where(Function(r) r.StartsWith("R-"))) & " # " & report.Text.Trim())
                              End Sub
                   ' With no filters set, both receipts are listed.
                   look()
                   keyword.Text = "R-1"
                   search.PerformClick()
                   look()
                   keyword.Text = ""
                   ' Type 904 matches only R-2.
                   type.SelectedValue = "904"
                   search.PerformClick()
                   look()
                   ' Each filter is cleared before the next one is set, so each search uses one
                   ' filter alone.
                   type.SelectedValue = ""
                   start.Value = New Date(2026, 3, 1)
                   ' The close-up event is raised after setting the date, as closing the drop-down
                   ' would.
                   Raise(start, "OnCloseUp", EventArgs.Empty)
                   finish.Value = New Date(2026, 3, 31)
                   Raise(finish, "OnCloseUp", EventArgs.Empty)
                   search.PerformClick()
                   ' A March range lists only R-1, and it is the only look that shows a date line.
                   look()
                   ' The Delete key on each picker clears the date filter, so the last search
                   ' filters by customer 903 alone.
                   PressDelete(start)
                   PressDelete(finish)
                   customer.SelectedValue = "903"
                   search.PerformClick()
                   look()
               End Sub)
        Return seen
    End Function

    Private Shared Sub PressDelete(picker As Control)
        Raise(picker, "OnKeyDown", New KeyEventArgs(Keys.Delete))
    End Sub

    Private Shared Function Expected(r1 As String, r2 As String) As String()
        ' The dates use Date's default string form, so this text follows the current culture.
        Dim dates = "ตั้งแต่วันที่ " & New Date(2026, 3, 1) & " ถึงวันที่ " & New Date(2026, 3, 31)
        ' Five entries in look order: no filter, keyword, type, dates, customer.
        Return {r1 & " / " & r2 & " # ", r1 & " # ", r2 & " # ", r1 & " # " & dates, r2 & " # "}
    End Function

    <Fact>
    Public Sub CostReport()
        ' Each row is id, date as dd/MM/yyyy, customer, type, then cost: 600.00 and 450.00.
        Assert.Equal(Expected("R-1|05/03/2026|ลูกค้าR-1|ประเภทR-1|600.00", "R-2|10/04/2026|ลูกค้าR-2|ประเภทR-2|450.00"),
                     Filtered(Of rpCost)(Function(h) h.menu6_1))
    End Sub

    <Fact>
    Public Sub SalesReport()
        Assert.Equal(Expected("R-1|05/03/2026|ลูกค้าR-1|ประเภทR-1|1,000.00", "R-2|10/04/2026|ลูกค้าR-2|ประเภทR-2|500.00"),
                     Filtered(Of repSale)(Function(h) h.menu6_2))
    End Sub

    <Fact>
    Public Sub ProfitReport()
        ' Profit is price − cost: 1000 − 600 = 400.00 and 500 − 450 = 50.00.
        Assert.Equal(Expected("R-1|05/03/2026|ลูกค้าR-1|ประเภทR-1|1,000.00|600.00|400.00", "R-2|10/04/2026|ลูกค้าR-2|ประเภทR-2|500.00|450.00|50.00"),
                     Filtered(Of RepGain)(Function(h) h.menu6_3))
    End Sub
End Class

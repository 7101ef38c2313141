' Maintains sales orders with two grids. The list grid dgdData shows existing orders from the
' vorders view. The editor holds a header (order id, date, customer, product type) and a line grid
' dgd of products, quantities and prices. Clicking a list row loads that order into the editor in
' edit mode, while the product combos and quantity spinner feed sumItem for a line total,
' btnAddItem moves it into dgd, and sumTotal keeps the order total. Saving writes the header and
' rewrites all detail lines in one transaction on the shared _conn, using the class-level cmd and
' tr, then calls frmOrder_Load again to reset and requery.
Imports System.Data.SqlClient
Public Class fmOrder

    ''' <summary>
    ''' Reused by btnSave_Click and btnDel_Click; each use sets its text and transaction again and
    ''' clears its parameters, so nothing carries over from the previous statement.
    ''' </summary>
    Dim cmd As SqlCommand = New SqlCommand
    Dim Sql As String
    ''' <summary>
    ''' Held at class level so deleteOrderDetail can enlist its delete in the transaction begun by
    ''' the caller.
    ''' </summary>
    Dim tr As SqlTransaction

    ''' <summary>
    ''' Also used as the refresh step after save, delete and cancel. ConnectDatabase must run first
    ''' because every later step queries _conn.
    ''' </summary>
    Private Sub frmOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        searchData("")

        'Login
        txtuser_name.Text = _function.user_name
        ' The login fields are filled after resetForm, so its clearing of group-box text boxes
        ' runs before they are set.
        txtadmin_id.Text = user_id

        'combobox--------------------------------customer
        Dim SqlCus As String = "select cus_id,cus_name from customer order by cus_name"
        ' Each combo is bound from a two-column query (id, then display name), sorted by name.
        listDropDownSource(SqlCus, cbxcus_id, "--ระบุ--")

        'combobox product type---------------------product type
        Dim SqlproductType As String = "select prodt_id,prodt_name from producttype order by prodt_name"
        listDropDownSource(SqlproductType, cbxprodt_id, "--ระบุ--")

        'combobox product
        Dim Sqlproduct As String = "select prod_id,prod_name from product order by prod_name"
        ' Starts with every product; cbxprodt_id_SelectedIndexChanged later narrows this list to
        ' one product type.
        listDropDownSource(Sqlproduct, cbxprod_id, "--ระบุ--")


    End Sub

    ''' <summary>
    ''' Rebinds dgdData to orders, newest order_id first. An empty keyword returns all orders
    ''' visible to the current user.
    ''' </summary>
    Private Sub searchData(ByVal keyword As String)

        ' The 1=1 lets each optional filter below start with " and" no matter which filters apply.
        Dim wsql As String = "SELECT order_id,order_date,prodt_name,sum_order_amount,sum_order_price,user_name,cus_name FROM vorders where 1=1 "

        If Not String.IsNullOrEmpty(keyword) Then
            wsql &= " and (order_id like '%' + @keyword + '%' ) "
        End If

        ' Accounts of type "user" see only their own orders. Other types see everyone's.
        If _function.user_type.Equals("user") = True Then
            wsql &= " and (user_id = @user_id ) "
        End If

        wsql &= "order by order_id desc"

        Dim wDa As SqlDataAdapter = New SqlDataAdapter(wsql, _conn)
        ' Each parameter is added under the same condition that added its placeholder, so the two
        ' blocks must stay in step.
        If Not String.IsNullOrEmpty(keyword) Then
            wDa.SelectCommand.Parameters.AddWithValue("@keyword", keyword)
        End If
        If _function.user_type.Equals("user") = True Then
            ' A null user_id is sent as an empty string, which matches no order rather than
            ' failing.
            wDa.SelectCommand.Parameters.AddWithValue("@user_id", If(_function.user_id, String.Empty))
        End If
        Dim wDt As DataTable = New DataTable

        wDa.Fill(wDt)

        dgdData.DataSource = wDt

    End Sub

    ''' <summary>
    ''' Puts the editor back to a new, empty order. It clears text boxes in three group boxes and
    ''' takes a fresh order id from GenID. It also empties the line grid.
    ''' </summary>
    Private Sub resetForm()

        For Each ctrl As Control In GroupBox5.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next

        For Each ctrl As Control In GroupBox2.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next

        For Each ctrl As Control In GroupBox3.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next

        txtorder_id.Text = GenID()

        ' These stay off until dgdData_CellClick loads an existing order.
        btnDel.Enabled = False
        btnCancel.Enabled = False
        btnPrint.Enabled = False

        'datagrid--------------
        dgd.Rows.Clear()

    End Sub


    ''' <summary>
    ''' Enter in either box searches by the text of txtSearch only, as a partial match on order_id.
    ''' </summary>
    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtorder_id.KeyDown, txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim wKey As String = txtSearch.Text.Trim()
            searchData(wKey)
        End If
    End Sub


    ''' <summary>
    ''' Saves the editor as one order: the header first, then every dgd row as a numbered detail
    ''' line.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Dim orderId As String = txtorder_id.Text.Trim()
        Dim orderDate As Date = dtporder_date.Value
        Dim userId As String = txtadmin_id.Text.Trim()
        Dim orderTotal As String = txtsum_order_price.Text.Trim()
        Dim cusId = cbxcus_id.SelectedValue
        Dim prodtId = cbxprodt_id.SelectedValue

        ' An order with no lines is refused before any field checks run.
        If dgd.RowCount < 1 Then
            MsgBox("กรุณาระบุรายการ")
            Exit Sub
        End If

        ''เงื่อนไข
        If String.IsNullOrEmpty(orderId) Then
            MessageBox.Show("โปรดกรอก เลขที่ใบขาย")
        ElseIf String.IsNullOrEmpty(cusId) Then
            MessageBox.Show("โปรดกรอก ลูกค้า")
        ElseIf String.IsNullOrEmpty(prodtId) Then
            MessageBox.Show("โปรดกรอก ประเภทสินค้า")
        Else

            If _conn.State = ConnectionState.Closed Then
                _conn.Open()
            End If

            tr = _conn.BeginTransaction

            '--------------------orders
            If String.IsNullOrEmpty(txtMode.Text) Then
                Sql = "INSERT INTO orders(order_id,order_date,user_id,cus_id,prodt_id) "
                Sql &= "values (@order_id ,@order_date,@user_id,@cus_id,@prodt_id) "
            Else
                Sql = "UPDATE orders SET order_date=@order_date,user_id=@user_id,cus_id=@cus_id,prodt_id=@prodt_id "
                Sql &= " WHERE order_id=@order_id"
            End If

            cmd.CommandText = Sql
            cmd.CommandType = CommandType.Text
            cmd.Connection = _conn
            cmd.Transaction = tr

            cmd.Parameters.Clear()
            cmd.Parameters.Add("@order_id", SqlDbType.NVarChar).Value = orderId
            cmd.Parameters.Add("@order_date", SqlDbType.DateTime).Value = orderDate
            cmd.Parameters.Add("@user_id", SqlDbType.NVarChar).Value = userId
            cmd.Parameters.Add("@cus_id", SqlDbType.Int).Value = cusId
            cmd.Parameters.Add("@prodt_id", SqlDbType.Int).Value = prodtId

            ' Header, old lines and new lines are one transaction, committed after the last line.
            Try
                ' After the header is written, all existing lines for this order are removed and
                ' re-inserted from the grid. This way, edits and removed rows in dgd are reflected
                ' without matching rows one by one.
                cmd.ExecuteNonQuery()

                ''delete old detail
                If Not String.IsNullOrEmpty(orderId) Then
                    deleteOrderDetail(orderId)
                End If


                '---------------------orders_detail---------------------------------------------
                For i As Integer = 0 To dgd.Rows.Count - 1
                    Sql = "INSERT INTO orders_detail(order_id,order_item,prod_id,order_amount,order_unitprice,order_price) "
                    Sql &= "values (@order_id,@order_item,@prod_id,@order_amount,@order_unitprice,@order_price) "

                    cmd.CommandText = Sql
                    cmd.CommandType = CommandType.Text
                    cmd.Connection = _conn
                    cmd.Transaction = tr

                    cmd.Parameters.Clear()
                    With dgd
                        cmd.Parameters.Add("@order_id", SqlDbType.NVarChar).Value = orderId
                        cmd.Parameters.Add("@order_item", SqlDbType.Int).Value = (i + 1)
                        cmd.Parameters.Add("@prod_id", SqlDbType.Int).Value = .Item("prod_id", i).Value
                        ' Grid cells hold formatted text such as "1,250.00"; the thousands
                        ' separators are stripped to "1250.00" before the value goes to the
                        ' decimal parameter.
                        cmd.Parameters.Add("@order_amount", SqlDbType.Decimal).Value = .Item("order_amount", i).Value.ToString.Replace(",", String.Empty)
                        cmd.Parameters.Add("@order_unitprice", SqlDbType.Decimal).Value = .Item("order_unitprice", i).Value.ToString.Replace(",", String.Empty)
                        cmd.Parameters.Add("@order_price", SqlDbType.Decimal).Value = .Item("order_price", i).Value.ToString.Replace(",", String.Empty)

                        cmd.ExecuteNonQuery()

                    End With

                Next
                tr.Commit()
            Catch ex As Exception
                ' Any failing statement undoes the header and all lines together. Exiting here
                ' skips the reload, so the user's input stays on screen.
                tr.Rollback()
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try


            MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
            ' Reloading resets the editor to a new order and requeries the list so the saved order
            ' appears.
            frmOrder_Load(Me, New System.EventArgs)

        End If


    End Sub

    ''' <summary>
    ''' After confirmation, deletes the order shown in txtorder_id: its detail lines first, then the
    ''' header row.
    ''' </summary>
    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click

        If MessageBox.Show("คุณต้องการที่จะลบข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            Dim wid As String = txtorder_id.Text.Trim()
            ' With an empty id nothing is deleted, but the form is still reloaded.
            If Not String.IsNullOrEmpty(wid) Then

                deleteOrderDetail(wid)

                If _conn.State = ConnectionState.Closed Then
                    _conn.Open()
                End If

                tr = _conn.BeginTransaction
                Sql = "DELETE FROM orders WHERE order_id=@order_id "

                cmd.CommandText = Sql
                cmd.CommandType = CommandType.Text
                cmd.Connection = _conn
                cmd.Transaction = tr

                cmd.Parameters.Clear()
                cmd.Parameters.Add("@order_id", SqlDbType.VarChar).Value = wid
                cmd.ExecuteNonQuery()
                tr.Commit()

            End If
            ' refeesh
            frmOrder_Load(Me, New System.EventArgs)

        End If

    End Sub


    ''' <summary>
    ''' Removes every detail line of one order. order_id is compared as nvarchar text, so the
    ''' parameter is matched as a string.
    ''' </summary>
    Private Sub deleteOrderDetail(ByVal orderId As String)
        ' Opens the shared connection only if closed, leaving an already open one and its
        ' transaction in place.
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If

        Using wCmd As SqlCommand = New SqlCommand("delete from orders_detail where convert(nvarchar,order_id)=@order_id", _conn)
            wCmd.Parameters.Add("@order_id", SqlDbType.NVarChar).Value = orderId
            ' Inside btnSave's open transaction; a completed one counts as none.
            wCmd.Transaction = tr
            wCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Discards editor changes by reloading the form, which also puts the editor back in new-order
    ''' mode.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' refeesh
        frmOrder_Load(Me, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Closes this form and shows fmIndex as an MDI child of fmHome.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
        Dim fmIndex As fmIndex = New fmIndex()
        fmIndex.MdiParent = fmHome
        fmIndex.Show()
    End Sub

    Private Sub txtproduct_price_KeyPress(sender As Object, e As KeyPressEventArgs)
        checkNumberFloat(e)
    End Sub

    ''จัดการข้อมูลสั่งสินค้า
    Private Sub cbxprodt_id_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxprodt_id.SelectedIndexChanged

        ' Reloads the product combo with only products of the chosen type. The id is compared as
        ' varchar text, and single quotes are doubled so the literal stays well formed.
        If Not String.IsNullOrEmpty(cbxprodt_id.SelectedValue) Then

            Dim mySqlProd As String = "select prod_id,prod_name from product where convert(varchar,prodt_id)='" & Convert.ToString(cbxprodt_id.SelectedValue).Replace("'", "''") & "' order by prod_name"
            listDropDownSource(mySqlProd, cbxprod_id, "--ระบุ--")

        End If


    End Sub

    ''' <summary>
    ''' Fills the unit and the list price for the chosen product, then recomputes the line total. If
    ''' no product row matches, the fields keep their previous values.
    ''' </summary>
    Private Sub cbxprod_id_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxprod_id.SelectedIndexChanged

        Dim DTProduct As New DataTable
        Dim wDaProduct As SqlDataAdapter = New SqlDataAdapter("select prod_unit,prod_price from product where convert(varchar,prod_id)=@prod_id", _conn)
        wDaProduct.SelectCommand.Parameters.AddWithValue("@prod_id", Convert.ToString(cbxprod_id.SelectedValue))
        wDaProduct.Fill(DTProduct)
        If DTProduct.Rows.Count > 0 Then
            txtprod_unit.Text = DTProduct.Rows(0).Item("prod_unit").ToString
            txtorder_unitprice.Text = FormatNumber(DTProduct.Rows(0).Item("prod_price"), 2)

            sumItem()

        End If

    End Sub


    ''' <summary>
    ''' Moves the entry fields into dgd as one line. A product already in the grid has its row
    ''' overwritten rather than repeated, so each product appears at most once.
    ''' </summary>
    Private Sub btnAddItem_Click(sender As Object, e As EventArgs) Handles btnAddItem.Click
        Dim orderId As String = txtorder_id.Text.Trim()
        Dim prodId = cbxprod_id.SelectedValue
        Dim prodName As String = cbxprod_id.Text
        Dim prodUnit As String = txtprod_unit.Text

        Dim amount As Double
        Dim price As Decimal
        Dim item_total As Decimal

        If String.IsNullOrEmpty(prodId) Then
            MessageBox.Show("โปรดกรอก สินค้า")
        Else
            ' Failed parses leave 0, so bad input becomes a zero quantity or price rather than an
            ' error.
            Double.TryParse(txtorder_amount.Value, amount)
            Decimal.TryParse(txtorder_unitprice.Text, price)
            Decimal.TryParse(txtorder_price.Text, item_total)

            ''---------------------------------------------
            If Not String.IsNullOrEmpty(orderId) And Not String.IsNullOrEmpty(prodId) Then
                If checkDataInGrid(dgd, "prod_id", prodId) Then

                    For i As Integer = 0 To dgd.RowCount - 1
                        ' Object.Equals compares the cell value with SelectedValue as objects, so
                        ' the match needs both the same type and the same value.
                        If Object.Equals(dgd.Item("prod_id", i).Value, prodId) Then
                            dgd.Item("order_amount", i).Value = FormatNumber(amount, 2)
                            dgd.Item("order_unitprice", i).Value = FormatNumber(price, 2)
                            dgd.Item("order_price", i).Value = FormatNumber(item_total, 2)

                        End If
                    Next
                Else
                    ' The six cells follow the grid's column order: prod_id, prod_name,
                    ' order_amount, prod_unit, order_unitprice, order_price.
                    Dim myItem As String() = New String(5) {prodId, prodName, amount, prodUnit, price, item_total}
                    dgd.Rows.Add(myItem)

                End If


                sumTotal()

                ''clearText
                cbxprod_id.SelectedValue = String.Empty
                txtorder_amount.Value = Decimal.One
                txtprod_unit.Text = String.Empty
                txtorder_unitprice.Text = String.Empty
                txtorder_price.Text = String.Empty
            End If

        End If


    End Sub

    ''' <summary>
    ''' Sums the order_price text of every row into txtsum_order_price. A cell that fails to parse
    ''' adds 0.
    ''' </summary>
    Private Sub sumTotal()


        Dim wPrice As Decimal
        Dim total As Decimal = 0

        If dgd.RowCount > 0 Then
            For i As Integer = 0 To dgd.RowCount - 1
                'sum text
                Decimal.TryParse(dgd.Rows(i).Cells("order_price").Value, wPrice)

                total += wPrice
            Next

        End If

        txtsum_order_price.Text = FormatNumber(total, 2, , , TriState.True)
    End Sub


    ''' <summary>
    ''' Removes the selected line after confirmation and recomputes the total. The Try block reports
    ''' any error, such as no current row, as a message.
    ''' </summary>
    Private Sub btnDelItem_Click(sender As Object, e As EventArgs) Handles btnDelItem.Click

        Try

            If MessageBox.Show("คุณต้องการที่จะลบรายการข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

                If dgd.Rows.Count > 0 Then
                    dgd.Rows.RemoveAt(dgd.CurrentRow.Index)
                End If

                sumTotal()

                ''clearText
                cbxprod_id.SelectedValue = String.Empty
                txtorder_amount.Value = Decimal.One
                txtprod_unit.Text = String.Empty

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the clicked line back into the entry fields. The product type is set first so the
    ''' product combo is reloaded to that type's list before the product is selected.
    ''' </summary>
    Private Sub dgd_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgd.CellClick
        If dgd.CurrentRow Is Nothing Then Exit Sub

        Dim index As Integer
        index = dgd.CurrentRow.Index

        Dim wDaType As SqlDataAdapter = New SqlDataAdapter("select prodt_id from product where convert(varchar,prod_id)=@prod_id", _conn)
        wDaType.SelectCommand.Parameters.AddWithValue("@prod_id", Convert.ToString(dgd.Item("prod_id", index).Value))
        Dim wDtType As DataTable = New DataTable
        wDaType.Fill(wDtType)
        If wDtType.Rows.Count > 0 Then
            cbxprodt_id.SelectedValue = wDtType.Rows(0).Item("prodt_id").ToString
        Else
            cbxprodt_id.SelectedValue = String.Empty
        End If
        ' Selecting the product triggers cbxprod_id_SelectedIndexChanged, which loads the list
        ' price. The lines below then overwrite it with the values stored in the grid, so the
        ' stored line wins.
        cbxprod_id.SelectedValue = dgd.Item("prod_id", index).Value.ToString
        txtorder_amount.Value = dgd.Item("order_amount", index).Value
        txtprod_unit.Text = dgd.Item("prod_unit", index).Value
        txtorder_unitprice.Text = dgd.Item("order_unitprice", index).Value
        txtorder_price.Text = dgd.Item("order_price", index).Value

    End Sub


    ''' <summary>
    ''' Loads the clicked order into the editor in edit mode and enables delete, cancel and print.
    ''' </summary>
    Private Sub dgdData_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgdData.CellClick
        If dgdData.CurrentRow Is Nothing Then Exit Sub
        btnCancel.Enabled = True
        btnDel.Enabled = True
        btnPrint.Enabled = True

        txtMode.Text = "edit"

        Dim index As Int32 = dgdData.CurrentRow.Index
        Dim uid As Object = dgdData.Item("order_id", index).Value

        ''order
        Dim wsql As String = "SELECT * FROM vorders where convert(varchar,order_id)=@order_id"
        Dim wDa As SqlDataAdapter = New SqlDataAdapter(wsql, _conn)
        wDa.SelectCommand.Parameters.AddWithValue("@order_id", Convert.ToString(uid))
        Dim wDt As DataTable = New DataTable
        wDa.Fill(wDt)

        If wDt.Rows.Count > 0 Then

            ''master
            With wDt.Rows(0)
                txtorder_id.Text = .Item("order_id").ToString
                txtuser_name.Text = .Item("user_name").ToString
                txtadmin_id.Text = .Item("user_id").ToString
                dtporder_date.Value = .Item("order_date")
                cbxcus_id.SelectedValue = .Item("cus_id").ToString
                ' Setting the product type also narrows the product combo through its
                ' SelectedIndexChanged handler.
                cbxprodt_id.SelectedValue = .Item("prodt_id").ToString

            End With

        End If
        'datagrid--------------
        dgd.Rows.Clear()


        ''order_detail
        wsql = "SELECT prod_id,prod_name,order_amount,prod_unit,order_unitprice,order_price FROM vorders_detail where convert(varchar,order_id)=@order_id"
        wDa = New SqlDataAdapter(wsql, _conn)
        wDa.SelectCommand.Parameters.AddWithValue("@order_id", Convert.ToString(uid))
        wDt = New DataTable
        wDa.Fill(wDt)

        With wDt

            For i = 0 To .Rows.Count - 1

                ' Numbers are formatted to two decimals, matching what btnAddItem writes when it
                ' updates an existing row.
                Dim myItem As String() = New String(5) {.Rows(i).Item("prod_id"), .Rows(i).Item("prod_name"), FormatNumber(.Rows(i).Item("order_amount"), 2), .Rows(i).Item("prod_unit"), FormatNumber(.Rows(i).Item("order_unitprice"), 2), FormatNumber(.Rows(i).Item("order_price"), 2)}
                dgd.Rows.Add(myItem)

            Next

        End With

        ''sumTotal
        sumTotal()

    End Sub

    ''' <summary>
    ''' Key filtering for the numeric text boxes is handed to checkNumberFloat.
    ''' </summary>
    Private Sub txtorder_unitprice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtorder_unitprice.KeyPress
        checkNumberFloat(e)
    End Sub

    ''' <summary>
    ''' Recomputes on every key release, so the line total follows the price as it is typed.
    ''' </summary>
    Private Sub txtorder_unitprice_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtorder_unitprice.KeyUp
        sumItem()
    End Sub

    Private Sub txtorder_price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtorder_price.KeyPress
        checkNumberFloat(e)
    End Sub

    Private Sub txtorder_amount_ValueChanged(sender As Object, e As EventArgs) Handles txtorder_amount.ValueChanged
        sumItem()
    End Sub

    ''' <summary>
    ''' Sets the line total to quantity times unit price; for example, 3 × 12.50 gives "37.50".
    ''' Unparseable text counts as 0.
    ''' </summary>
    Private Sub sumItem()
        Dim amount As Decimal
        Decimal.TryParse(txtorder_amount.Value, amount)

        Dim price As Decimal
        Decimal.TryParse(txtorder_unitprice.Text, price)

        Dim item_total As Decimal = price * amount

        txtorder_price.Text = FormatNumber(item_total, 2)
    End Sub

    ''' <summary>
    ''' Opens the rpOrder report for the order selected in dgdData. The button is enabled only after
    ''' a list row has been clicked.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim index As Int32 = dgdData.CurrentRow.Index
        Dim uid As Object = dgdData.Item("order_id", index).Value

        Dim repo As rpOrder = New rpOrder(uid)
        repo.Show()
    End Sub
End Class

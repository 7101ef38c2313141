' A Windows form for keeping bills: it lists bills from vbill, creates or edits one bill row, and
' links the matching orders to it. When the customer, the product type or either date changes,
' get_orders rebuilds the shared condition filter and shows the total price of the matching
' orders. Save writes the bill row, then unlinks and relinks orders through condition, all in one
' transaction. A grid click loads a bill and sets txtMode to "edit", so the next Save runs an
' UPDATE instead of an INSERT. After Save, Delete or Cancel, the load handler runs again to reset
' the form and the list.
Imports System.Data.SqlClient
Public Class fmBill
    ''' <summary>
    ''' Save and Delete share this command and reset its text and parameters each time they use it.
    ''' </summary>
    Dim cmd As New SqlCommand
    Dim Sql As String ' sql command
    Dim tr As SqlTransaction
    ''' <summary>
    ''' SQL filter text built by get_orders and reused by btnSave to link orders, so it must match
    ''' the current selections when Save is pressed. In edit mode it names @bill_id, which each
    ''' command that uses it supplies.
    ''' </summary>
    Dim condition As String = ""

    ''' <summary>
    ''' Save, Delete and Cancel also call this handler directly to reset the form and reload the
    ''' grid, so it must stay safe to run more than once.
    ''' </summary>
    Private Sub frmBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()

        resetForm()
        searchData("")

        txtuser_name.Text = _function.user_name
        txtadmin_id.Text = user_id

        listDropDownSource("select cus_id,cus_name from customer order by cus_name", cbxcus_id, "--ระบุ--")
        listDropDownSource("select prodt_id,prodt_name from producttype order by prodt_name", cbxprodt_id, "--ระบุ--")
    End Sub
    ''' <summary>
    ''' "where 1=1" lets each optional filter begin with "and". A parameter is added only when its
    ''' clause was appended, so each pair of If tests must use the same condition. For example,
    ''' keyword "12" binds "%12%" and matches any bill_id that contains 12. Users of type "user" see
    ''' only their own bills.
    ''' </summary>
    Private Sub searchData(ByVal keyword As String)

        Dim sql As String = "SELECT bill_id,bill_date,prodt_name,bill_start,bill_end,sum_bill_price,user_name,cus_name FROM vbill where 1=1 "

        If Not String.IsNullOrEmpty(keyword) Then
            sql = sql & " and (bill_id like @keyword ) "
        End If

        If user_type.Equals("user") Then
            sql = sql & " and (user_id = @user_id ) "
        End If

        sql = sql & "order by bill_id desc"

        Dim da As New SqlDataAdapter(sql, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            da.SelectCommand.Parameters.AddWithValue("@keyword", "%" & keyword & "%")
        End If
        If user_type.Equals("user") Then
            da.SelectCommand.Parameters.AddWithValue("@user_id", user_id)
        End If
        Dim dt As New DataTable
        da.Fill(dt)
        dgdData.DataSource = dt

    End Sub

    ''' <summary>
    ''' Clears the text boxes in three group boxes and turns off the buttons that need a selected
    ''' bill. condition is emptied here and rebuilt by get_orders.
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

        ' Save uses this value as the key of a new bill.
        txtbill_id.Text = GenID()


        btnDel.Enabled = False
        btnCancel.Enabled = False
        btnPrint.Enabled = False
        condition = ""

    End Sub

    ''' <summary>
    ''' Enter in either box searches with txtSearch's text. An empty box lists every bill visible to
    ''' the user.
    ''' </summary>
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown, txtbill_id.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim keyword As String = txtSearch.Text.Trim
            searchData(keyword)
        End If
    End Sub

    ''' <summary>
    ''' When txtMode is empty the bill is inserted; otherwise the row with the same bill_id is
    ''' updated.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim bill_id As String = txtbill_id.Text.Trim
        Dim bill_date As DateTime = dtpbill_date.Value
        Dim user_id As String = txtadmin_id.Text.Trim
        Dim sum_bill_price As String = txtsum_bill_price.Text.Trim
        Dim cus_id = cbxcus_id.SelectedValue
        Dim prodt_id = cbxprodt_id.SelectedValue
        Dim bill_start As Date = dtpbill_start.Value
        Dim bill_end As Date = dtpbill_end.Value
        ' These checks return before any connection or transaction is opened, so nothing needs a
        ' rollback.
        If String.IsNullOrEmpty(bill_id) Then
            MessageBox.Show("โปรดกรอก เลขที่ใบขาย")
            Exit Sub
        ElseIf String.IsNullOrEmpty(cus_id) Then
            MessageBox.Show("โปรดกรอก ลูกค้า")
            Exit Sub
        ElseIf String.IsNullOrEmpty(prodt_id) Then
            MessageBox.Show("โปรดกรอก ประเภทสินค้า")
            Exit Sub
        End If

        If _conn.State = ConnectionState.Closed Then _conn.Open()
        tr = _conn.BeginTransaction

        If String.IsNullOrEmpty(txtMode.Text) Then
            Sql = "INSERT INTO bill(bill_id,bill_date,user_id,cus_id,prodt_id,bill_start,bill_end) "
            Sql = Sql & "values (@bill_id ,@bill_date,@user_id,@cus_id,@prodt_id,@bill_start,@bill_end) "
        Else
            Sql = "UPDATE bill SET bill_date=@bill_date,user_id=@user_id,cus_id=@cus_id,prodt_id=@prodt_id,bill_start=@bill_start,bill_end=@bill_end "
            Sql = Sql & " WHERE bill_id=@bill_id"
        End If

        cmd.CommandText = Sql
        cmd.CommandType = CommandType.Text
        cmd.Connection = _conn
        cmd.Transaction = tr
        ' Clearing removes the parameters left on the shared command by the previous Save or
        ' Delete.
        cmd.Parameters.Clear()

        cmd.Parameters.Add("@bill_id", SqlDbType.NVarChar).Value = bill_id
        cmd.Parameters.Add("@bill_date", SqlDbType.DateTime).Value = bill_date
        cmd.Parameters.Add("@user_id", SqlDbType.NVarChar).Value = user_id
        cmd.Parameters.Add("@cus_id", SqlDbType.Int).Value = cus_id
        cmd.Parameters.Add("@prodt_id", SqlDbType.Int).Value = prodt_id
        cmd.Parameters.Add("@bill_start", SqlDbType.Date).Value = bill_start
        cmd.Parameters.Add("@bill_end", SqlDbType.Date).Value = bill_end

        ' The bill and the two orders updates below are one transaction; they reuse @bill_id.
        Try
            cmd.ExecuteNonQuery()

            ' Releasing every order of this bill before relinking lets orders that no longer match
            ' be dropped. For example, if an edited bill's end date moves from the 31st to the
            ' 15th, an order dated the 20th is set to NULL here and is not matched again by
            ' condition.
            If Not String.IsNullOrEmpty(bill_id) Then
                cmd.CommandText = "UPDATE orders SET bill_id=NULL where convert(nvarchar,bill_id)=@bill_id"
                cmd.ExecuteNonQuery()
            End If

            If Not String.IsNullOrEmpty(bill_id) Then
                ' Links every order matching condition: unbilled orders, and in edit mode also
                ' this bill's own.
                cmd.CommandText = "UPDATE orders SET bill_id=@bill_id where 1=1 " & condition
                cmd.ExecuteNonQuery()
            End If
            ' The commit is reached only when all three statements succeed. Any exception rolls
            ' back the bill row and both order updates together.
            tr.Commit()
        Catch ex As Exception
            tr.Rollback()
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Reloading gives a new bill number and refreshes the grid, so the saved bill shows at the
        ' top of the descending list.
        frmBill_Load(Me, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then releases the bill's orders and deletes the bill row in one
    ''' transaction.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        If MessageBox.Show("คุณต้องการที่จะลบข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
            Dim bill_id As String = txtbill_id.Text.Trim

            ' An empty bill number skips the database work, but the form is still reloaded.
            If Not String.IsNullOrEmpty(bill_id) Then
                If _conn.State = ConnectionState.Closed Then _conn.Open()
                tr = _conn.BeginTransaction
                Sql = "DELETE FROM bill WHERE bill_id=@bill_id "
                cmd.CommandType = CommandType.Text
                cmd.Connection = _conn
                cmd.Transaction = tr
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@bill_id", SqlDbType.VarChar).Value = bill_id
                Try
                    ' Releases the orders linked to this bill before the bill row is deleted.
                    cmd.CommandText = "UPDATE orders SET bill_id=NULL where convert(nvarchar,bill_id)=@bill_id"
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = Sql
                    cmd.ExecuteNonQuery()
                    tr.Commit()
                Catch ex As Exception
                    tr.Rollback()
                    MessageBox.Show(ex.Message)
                End Try
            End If

            frmBill_Load(Me, New System.EventArgs)

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmBill_Load(Me, New System.EventArgs)
    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        ' After this form closes, fmIndex opens as a child window of fmHome.
        Dim i As New fmIndex
        i.MdiParent = My.Forms.fmHome
        i.Show()
    End Sub

    Private Sub txtproduct_price_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        checkNumberFloat(e)
    End Sub

    ''' <summary>
    ''' Recalculates the order total whenever the product type changes.
    ''' </summary>
    Private Sub cbxprodt_id_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxprodt_id.SelectedIndexChanged
        get_orders()
    End Sub

    ''' <summary>
    ''' Loads the clicked bill into the fields in edit mode.
    ''' </summary>
    Private Sub dgdData_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdData.CellClick
        If dgdData.CurrentRow Is Nothing Then Exit Sub

        btnCancel.Enabled = True
        btnDel.Enabled = True
        btnPrint.Enabled = True
        ' The mode is set before the fields change, so every get_orders run started by the combo
        ' and date changes below builds the edit-mode condition.
        txtMode.Text = "edit"

        Dim idx As Integer = dgdData.CurrentRow.Index
        Dim code = dgdData("bill_id", idx).Value
        Dim Sql As String = "SELECT * FROM vbill where convert(varchar,bill_id)=@bill_id"

        Dim da As SqlDataAdapter = New SqlDataAdapter(Sql, _conn)
        da.SelectCommand.Parameters.AddWithValue("@bill_id", Convert.ToString(code))
        Dim dt As DataTable = New DataTable
        da.Fill(dt)
        ' When no row comes back, the fields keep their old values but the mode stays "edit".
        If dt.Rows.Count > 0 Then
            Dim row As DataRow = dt.Rows(0)
            txtbill_id.Text = row("bill_id").ToString
            txtuser_name.Text = row("user_name").ToString
            txtadmin_id.Text = row("user_id").ToString
            dtpbill_date.Value = CDate(row("bill_date"))
            cbxcus_id.SelectedValue = row("cus_id").ToString
            cbxprodt_id.SelectedValue = row("prodt_id").ToString
            ' Each date change runs get_orders again, so condition takes the bill's own dates.
            dtpbill_start.Value = CDate(row("bill_start"))
            dtpbill_end.Value = CDate(row("bill_end"))
            ' This is the last assignment to the total, so the bill's stored sum replaces the
            ' totals that get_orders set during the changes above.
            txtsum_bill_price.Text = FormatNumber(dt.Rows(0).Item("sum_bill_price"), 2)
        End If

    End Sub

    ''' <summary>
    ''' The bill number is taken from the current grid row, not from txtbill_id. The button is
    ''' turned on only by a grid click.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim idx As Integer = dgdData.CurrentRow.Index
        Dim bill_id = dgdData("bill_id", idx).Value

        Dim p As New rpBill(CStr(bill_id))
        p.Show()
    End Sub

    Private Sub cbxcus_id_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxcus_id.SelectedIndexChanged
        get_orders()
    End Sub
    ''' <summary>
    ''' Because both CloseUp and ValueChanged are handled, one pick in the calendar can run
    ''' get_orders twice. The same applies to the start date.
    ''' </summary>
    Private Sub dtpbill_end_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpbill_end.CloseUp, dtpbill_end.ValueChanged
        get_orders()
    End Sub

    Private Sub dtpbill_start_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpbill_start.CloseUp, dtpbill_start.ValueChanged
        get_orders()
    End Sub
    ''' <summary>
    ''' Rebuilds the class-level condition from the current mode and selections, then shows the
    ''' total of the matching orders. Save later reuses condition, so it always reflects the latest
    ''' selection change.
    ''' </summary>
    Private Sub get_orders()
        Dim dt As New DataTable

        If String.IsNullOrEmpty(txtMode.Text) Then
            condition = " and bill_id is null "
        Else
            condition = " and (bill_id is null or convert(nvarchar,bill_id)=@bill_id) "
        End If
        If Not String.IsNullOrEmpty(cbxcus_id.SelectedValue) Then
            ' An empty SelectedValue adds no filter, so orders of every customer or product type
            ' can match.
            condition = condition & " and convert(varchar,cus_id)='" & cbxcus_id.SelectedValue & "' "
        End If
        If Not String.IsNullOrEmpty(cbxprodt_id.SelectedValue) Then
            condition = condition & " and convert(varchar,prodt_id)='" & cbxprodt_id.SelectedValue & "' "
        End If
        If Not String.IsNullOrEmpty(dtpbill_start.Value) Then
            ' Both sides are cut down to the date, so the range includes both end days whatever
            ' the time of day. For example, with an end date of the 31st, an order at 23:00 on the
            ' 31st still counts.
            condition = condition & " and (convert(date,order_date) >= '" & dateInsql(dtpbill_start.Value.Date) & "' ) "
        End If
        If Not String.IsNullOrEmpty(dtpbill_end.Value) Then
            condition = condition & " and (convert(date,order_date) <= '" & dateInsql(dtpbill_end.Value.Date) & "' ) "
        End If

        ' ISNULL turns an empty SUM into 0, so when no orders match the box shows "0.00" rather
        ' than staying blank.
        Dim da As New SqlDataAdapter("select ISNULL(sum(sum_order_price),0) as sum_bill_price from vorders where 1=1 " & condition, _conn)
        ' This parameter is always bound, but the query refers to it only in edit mode.
        da.SelectCommand.Parameters.AddWithValue("@bill_id", txtbill_id.Text.Trim)
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            txtsum_bill_price.Text = FormatNumber(dt.Rows(0).Item("sum_bill_price"), 2)
        End If
        dt.Dispose()
    End Sub


End Class

' Maintains product records through a form that lists products in a grid, loads one into edit
' fields when a row is clicked, and saves it as an insert or an update. Load connects, fills the
' product-type dropdown, clears the fields and lists every product; save, delete and cancel all
' end by calling Load again so the form returns to that state. The txtMode text chooses the save
' path: empty means insert, and a grid click sets it to "edit". The cmd, Sql and tr fields are
' shared between save and delete.
Imports System.Data.SqlClient
Public Class fmProduct
    ''' <summary>
    ''' Reused by delete, but save replaces it with a new command, so it may still hold parameters
    ''' from an earlier save.
    ''' </summary>
    Dim cmd As New SqlClient.SqlCommand
    Dim Sql As String
    Dim tr As SqlClient.SqlTransaction
    Private Sub frmProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _function.ConnectDatabase()
        _function.listDropDownSource("select prodt_id,prodt_name from producttype", cbxprodt_id, "--ระบุ--")
        Call resetForm()
        Call searchData("")
    End Sub
    Private Sub searchData(ByVal keyword As String)
        ' The "1=1" lets the optional keyword clause be appended with a leading "and" without
        ' checking whether a WHERE already exists.
        Dim Sql As String = "SELECT prod_id, prodt_id, prodt_name, prod_name, prod_price, prod_cost,prod_unit  FROM vproduct where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            Sql &= " and (prod_id like @keyword or prod_name like @keyword ) "
        End If
        Dim da As New SqlClient.SqlDataAdapter(Sql, _function._conn)
        If Not String.IsNullOrEmpty(keyword) Then
            ' The keyword is wrapped in wildcards, so "ab" becomes "%ab%" and matches any id or
            ' name containing "ab". The same parameter serves both LIKE tests.
            da.SelectCommand.Parameters.AddWithValue("@keyword", "%" & keyword & "%")
        End If
        Dim dt As New DataTable
        da.Fill(dt)
        dgdData.DataSource = dt
    End Sub
    Private Sub resetForm()
        For Each txt As Control In Me.GroupBox5.Controls
            If TypeOf txt Is TextBox Then
                txt.Text = Nothing
            End If
        Next

        For Each txt As Control In Me.GroupBox2.Controls
            If TypeOf txt Is TextBox Then
                txt.Text = Nothing
            End If
        Next

        ' The next id comes from the helper, given ids in descending order, so a new record starts
        ' with a proposed code instead of a blank one.
        txtprod_id.Text = _function.GenIDNumber("SELECT prod_id as id FROM product order by prod_id desc ")
        ' With no record selected, delete and cancel stay off until a grid row is clicked.
        btnDel.Enabled = False
        btnCancel.Enabled = False
    End Sub
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim value As String = txtSearch.Text.Trim()
            searchData(value)
        End If
    End Sub
    Private Sub dgdData_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdData.CellClick
        If dgdData.CurrentRow Is Nothing Then Exit Sub
        btnCancel.Enabled = True
        btnDel.Enabled = True
        ' Marks the form as editing so the next save runs the UPDATE branch instead of INSERT.
        txtMode.Text = "edit"


        Dim i As Integer = dgdData.CurrentRow.Index
        Dim prod_id = dgdData.Item("prod_id", i).Value
        ' Both sides are compared as text, so the lookup works whatever type the grid cell value
        ' has. The row is read again because the grid query omits prod_spec.
        Dim sqlText = "SELECT * FROM vproduct where convert(varchar,prod_id)=@prod_id"

        Dim da As New SqlClient.SqlDataAdapter(sqlText, _function._conn)
        da.SelectCommand.Parameters.AddWithValue("@prod_id", Convert.ToString(prod_id))

        Dim dt As New DataTable
        da.Fill(dt)

        ' If the product is no longer in the view, the fields keep their previous values.
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                Me.txtprod_id.Text = .Item("prod_id").ToString
                Me.txtprod_name.Text = .Item("prod_name").ToString
                Me.cbxprodt_id.SelectedValue = .Item("prodt_id").ToString
                Me.txtprod_price.Text = .Item("prod_price").ToString
                Me.txtprod_cost.Text = .Item("prod_cost").ToString
                Me.txtprod_unit.Text = .Item("prod_unit").ToString
                Me.txtprod_spec.Text = .Item("prod_spec").ToString

            End With
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim prod_id As String = Me.txtprod_id.Text.Trim()
        Dim prod_name As String = Me.txtprod_name.Text.Trim()
        ' SelectedValue is an Object, unlike the trimmed strings around it, and holds the type id
        ' of the chosen dropdown item.
        Dim prodt_id = Me.cbxprodt_id.SelectedValue
        Dim prod_price As String = Me.txtprod_price.Text.Trim()
        Dim prod_unit As String = Me.txtprod_unit.Text.Trim()
        Dim prod_cost As String = Me.txtprod_cost.Text.Trim()
        Dim prod_spec As String = Me.txtprod_spec.Text.Trim()

        '-------------------------------------------------------------------------------------
        If String.IsNullOrEmpty(prod_id) Then
            MessageBox.Show("โปรดกรอก รหัส")
        ElseIf String.IsNullOrEmpty(prod_name) Then
            MessageBox.Show("โปรดกรอก ชื่อ")
        ElseIf String.IsNullOrEmpty(prodt_id) Then
            MessageBox.Show("โปรดกรอก ประเภทสินค้า")
        ElseIf String.IsNullOrEmpty(prod_price) Then
            MessageBox.Show("โปรดกรอก ราคาสินค้า")
        ElseIf Not IsNumeric(prod_price) Then
            MessageBox.Show("โปรดกรอก ราคาสินค้าเป็นตัวเลข")
        ElseIf String.IsNullOrEmpty(prod_unit) Then
            MessageBox.Show("โปรดกรอก หน่วยนับ")
        ElseIf String.IsNullOrEmpty(prod_cost) Then
            MessageBox.Show("โปรดกรอก ต้นทุน")
        ElseIf Not IsNumeric(prod_cost) Then
            MessageBox.Show("โปรดกรอก ต้นทุนเป็นตัวเลข")

        Else
            If _function._conn.State = ConnectionState.Closed Then _function._conn.Open()

            ' An empty mode means the id was never loaded from the grid, so a new row is inserted
            ' with the current time as insert_date.
            If String.IsNullOrEmpty(txtMode.Text) Then
                Sql = "INSERT INTO product(prod_id,prod_name,prodt_id,prod_price,prod_unit,prod_cost,prod_spec,insert_date) "
                Sql &= "values (@prod_id,@prod_name,@prodt_id,@prod_price,@prod_unit,@prod_cost,@prod_spec,getdate()) "
                cmd = New SqlClient.SqlCommand(Sql, _function._conn)

            Else
                Sql = "UPDATE product SET prod_name=@prod_name,prodt_id=@prodt_id,prod_price=@prod_price,prod_cost=@prod_cost,prod_spec=@prod_spec,prod_unit=@prod_unit,update_date=getdate() "
                Sql &= " WHERE prod_id=@prod_id "
                cmd = New SqlClient.SqlCommand(Sql, _function._conn)
            End If
            ' The values are strings while the parameters declare Int and Float, so the conversion
            ' happens when the command executes.
            cmd.Parameters.Add("@prod_id", SqlDbType.Int).Value = prod_id
            cmd.Parameters.Add("@prod_name", SqlDbType.NVarChar).Value = prod_name
            cmd.Parameters.Add("@prodt_id", SqlDbType.Int).Value = prodt_id
            cmd.Parameters.Add("@prod_price", SqlDbType.Float).Value = prod_price
            cmd.Parameters.Add("@prod_cost", SqlDbType.Float).Value = prod_cost
            cmd.Parameters.Add("@prod_unit", SqlDbType.NVarChar).Value = prod_unit
            cmd.Parameters.Add("@prod_spec", SqlDbType.NVarChar).Value = prod_spec
            cmd.ExecuteNonQuery()
            MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
            ' Reloading resets the fields, clears the edit state through resetForm and refreshes
            ' the grid so the saved row appears.
            frmProduct_Load(Me, New EventArgs())
        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If MessageBox.Show("คุณต้องการที่จะลบข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Dim prod_id As String = Me.txtprod_id.Text.Trim()

            ' With an empty id, nothing is deleted, but the form is still reloaded.
            If Not String.IsNullOrEmpty(prod_id) Then
                If _function._conn.State = ConnectionState.Closed Then _function._conn.Open()

                tr = _function._conn.BeginTransaction()

                Sql = "DELETE FROM product WHERE prod_id=@prod_id "
                cmd.CommandText = Sql
                cmd.CommandType = CommandType.Text
                cmd.Connection = _function._conn
                cmd.Transaction = tr
                ' The shared command may still hold parameters from a save, so they are cleared
                ' before @prod_id is added again.
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@prod_id", SqlDbType.VarChar).Value = prod_id
                Try
                    cmd.ExecuteNonQuery()

                    ' The delete is committed only after it runs without error; on any exception
                    ' it is rolled back and the message is shown.
                    tr.Commit()
                Catch ex As Exception
                    tr.Rollback()
                    MessageBox.Show(ex.Message)
                End Try
            End If
            frmProduct_Load(Me, New EventArgs())
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel throws away unsaved edits by rebuilding the form exactly as on first load.
        frmProduct_Load(Me, New EventArgs())
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The form closes first, then a new index form opens inside the home MDI window.
        Me.Close()
        Dim objfmIndex As New fmIndex
        objfmIndex.MdiParent = My.Forms.fmHome
        objfmIndex.Show()
    End Sub


    Private Sub txtprod_price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprod_price.KeyPress
        ' Price and cost both pass each keystroke through the same shared numeric check, so the
        ' two boxes filter input alike.
        _function.checkNumberFloat(e)
    End Sub

    Private Sub txtprod_cost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprod_cost.KeyPress
        _function.checkNumberFloat(e)
    End Sub
End Class

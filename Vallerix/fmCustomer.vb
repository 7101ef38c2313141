Imports System.Data.SqlClient
''' <summary>
''' Maintains the customer table: the grid lists customers, optionally filtered by a keyword, and
''' clicking a row loads that customer into the text boxes and sets txtMode to edit. Save inserts
''' when txtMode is empty and updates otherwise, while delete removes the row inside a transaction.
''' After save, delete or cancel the load handler runs again, calling ConnectDatabase, clearing the
''' inputs, proposing a fresh id and refilling the grid, all through the shared _conn.
''' </summary>
Public Class fmCustomer
    ''' <summary>
    ''' Save replaces this with a new command each time, while delete reuses whatever object it
    ''' holds and resets its text, parameters and transaction.
    ''' </summary>
    Dim cmd As New SqlCommand
    Dim Sql As String
    Dim tr As SqlTransaction
    ''' <summary>
    ''' Also called directly after save, delete and cancel to refresh the form, so it runs again on
    ''' an already open form.
    ''' </summary>
    Private Sub frmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        searchData("")
    End Sub
    Private Sub searchData(ByVal keyword As String)
        ' The clause where 1=1 lets the optional keyword clause start with and, and an empty
        ' keyword lists every customer.
        Dim Sql As String = "SELECT cus_id,cus_name,cus_address,cus_tel" & _
                            " FROM customer" & _
                            " where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            Sql &= " and (cus_id like @keyword " & _
                    " or cus_name like @keyword ) "
        End If
        Dim da As New SqlDataAdapter(Sql, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            ' The keyword is wrapped in %, so ab becomes %ab% and matches any id or name
            ' containing ab; the one parameter serves both LIKE tests.
            da.SelectCommand.Parameters.Add("@keyword", SqlDbType.NVarChar).Value = "%" & keyword & "%"
        End If
        Dim dt As New DataTable
        da.Fill(dt)
        dgdData.DataSource = dt
    End Sub

    ''' <summary>
    ''' Only text boxes sitting directly in the two group boxes are emptied; the id box then gets
    ''' what GenIDNumber derives from the ids listed highest first, and delete and cancel stay off
    ''' until a row is picked.
    ''' </summary>
    Private Sub resetForm()
        For Each ctrl As Control In GroupBox5.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next ctrl
        For Each ctrl As Control In GroupBox2.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next ctrl
        txtCus_id.Text = GenIDNumber("SELECT cus_id as id FROM customer order by cus_id desc ")
        btnDel.Enabled = False
        btnCancel.Enabled = False
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim key As String = txtSearch.Text.Trim
            searchData(key)
        End If
    End Sub

    Private Sub dgdData_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdData.CellClick
        If dgdData.CurrentRow Is Nothing Then Exit Sub
        btnCancel.Enabled = True
        btnDel.Enabled = True
        txtMode.Text = "edit"

        Dim rowNo As Integer = dgdData.CurrentRow.Index
        Dim id = dgdData.Item("cus_id", rowNo).Value
        ' The customer is read again from the database, with cus_id compared as text because the
        ' grid's id arrives as an untyped value and is sent as a varchar string.
        Dim Sql = "SELECT * FROM customer where convert(varchar,cus_id)=@id"
        Dim da As New SqlDataAdapter(Sql, _conn)
        da.SelectCommand.Parameters.Add("@id", SqlDbType.VarChar).Value = Convert.ToString(id)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                txtCus_id.Text = .Item("cus_id").ToString
                txtCus_name.Text = .Item("cus_name").ToString
                txtCus_address.Text = .Item("cus_address").ToString
                txtCus_tel.Text = .Item("cus_tel").ToString
            End With
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Id As String = txtCus_id.Text.Trim
        Dim name As String = txtCus_name.Text.Trim
        If String.IsNullOrEmpty(Id) Then
            MessageBox.Show("โปรดกรอก รหัส")
        ElseIf String.IsNullOrEmpty(name) Then
            MessageBox.Show("โปรดกรอก ชื่อ")
        Else
            ' ExecuteNonQuery needs an open connection, unlike Fill, and the connection is left
            ' open afterwards.
            If _conn.State = ConnectionState.Closed Then
                _conn.Open()
            End If
            If String.IsNullOrEmpty(txtMode.Text) Then
                Sql = "INSERT INTO customer(cus_id,cus_name,cus_address,cus_tel,insert_date) "
                Sql &= "values (@cus_id,@cus_name,@cus_address,@cus_tel,getdate()) "
                cmd = New SqlCommand(Sql, _conn)
            Else
                Sql = "UPDATE customer SET cus_name=@cus_name,cus_address=@cus_address,cus_tel=@cus_tel,update_date=getdate() "
                Sql &= " WHERE cus_id=@cus_id "
                cmd = New SqlCommand(Sql, _conn)
            End If
            ' The id string is converted to int when the command runs, so a non-numeric id raises
            ' an exception there and nothing is saved.
            cmd.Parameters.Add("@cus_id", SqlDbType.Int).Value = Id
            cmd.Parameters.Add("@cus_name", SqlDbType.NVarChar).Value = name
            cmd.Parameters.Add("@cus_address", SqlDbType.NVarChar).Value = txtCus_address.Text.Trim
            cmd.Parameters.Add("@cus_tel", SqlDbType.NVarChar).Value = txtCus_tel.Text.Trim
            cmd.ExecuteNonQuery()
            MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
            frmCustomer_Load(Me, New System.EventArgs)
        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If MessageBox.Show("คุณต้องการที่จะลบข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Dim Id As String = txtCus_id.Text.Trim
            If Not String.IsNullOrEmpty(Id) Then
                If _conn.State = ConnectionState.Closed Then
                    _conn.Open()
                End If

                tr = _conn.BeginTransaction()
                Sql = "DELETE FROM customer WHERE cus_id=@cus_id "
                Try
                    With cmd
                        .CommandText = Sql
                        .CommandType = CommandType.Text
                        .Connection = _conn
                        ' SqlClient refuses to run a command on a connection with a pending
                        ' transaction unless the command is given that transaction.
                        .Transaction = tr
                        ' Parameters left from an earlier save or delete are dropped, since cmd is
                        ' reused.
                        .Parameters.Clear()
                        .Parameters.Add("@cus_id", SqlDbType.Int).Value = Id
                        .ExecuteNonQuery()
                    End With
                    tr.Commit()
                Catch ex As Exception
                    tr.Rollback()
                    MessageBox.Show(ex.Message)
                End Try
            End If
            ' The form is reloaded even when the delete failed or the id box was empty.
            frmCustomer_Load(Me, New System.EventArgs)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmCustomer_Load(Me, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' The index form takes this one's place as a child window of fmHome.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Dim frm As New fmIndex
        frm.MdiParent = fmHome
        frm.Show()
    End Sub

End Class

Imports System.Data.SqlClient
''' <summary>
''' Lists, creates, edits and deletes user accounts in the [user] table through a grid and an entry
''' panel. Loading the form connects, clears the inputs with a fresh generated id, and fills the
''' grid from vuser, optionally filtered by a keyword. Clicking a grid row loads that user into the
''' inputs and sets txtMode to "edit". Save inserts when txtMode is empty and updates otherwise.
''' Save, delete and cancel all end by re-running the load handler, so the form returns to a blank
''' new-user state with a refreshed grid.
''' </summary>
Public Class fmUser

    ''' <summary>
    ''' Shared by save and delete; save replaces it with a new command, so delete must reset its
    ''' text, connection and parameters before use.
    ''' </summary>
    Dim cmd As New SqlCommand
    Dim Sql As String
    ''' <summary>
    ''' Used only by the delete handler, which begins, commits or rolls it back within one click.
    ''' </summary>
    Dim tr As SqlTransaction

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
        ' After closing this form, opens fmIndex as an MDI child of fmHome's default instance.
        Dim frm As New fmIndex
        frm.MdiParent = fmHome
        frm.Show()
    End Sub

    Private Sub frmUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must be prepared before searchData, which fills through _conn.
        ConnectDatabase()
        resetForm()
        searchData("")
    End Sub

    Private Sub searchData(ByVal keyword As String)
        ' The constant "1=1" lets the keyword filter be appended with a leading "and" whether or
        ' not it is present.
        Dim sqlText As String = "SELECT user_id,id_card,prefix_name,first_name,last_name,user_type FROM vuser where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            sqlText = sqlText & " and (id_card like @keyword or user_name like @keyword ) "
        End If
        Dim da As SqlDataAdapter = New SqlDataAdapter(sqlText, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            ' Wraps the keyword for a substring match, e.g. "123" becomes "%123%" and matches any
            ' id_card or user_name containing 123.
            da.SelectCommand.Parameters.AddWithValue("@keyword", "%" & keyword & "%")
        End If
        Dim dt As DataTable = New DataTable
        da.Fill(dt)
        dgdData.DataSource = dt
    End Sub

    Private Sub resetForm()
        ' Only TextBox children are blanked; combo boxes keep their previous text.
        For Each ctrl As Control In GroupBox1.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next
        For Each ctrl As Control In GroupBox2.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next
        ' A new id is placed in the form for the next insert; selecting a grid row later
        ' overwrites it.
        txtuser_id.Text = GenID()
        ' Delete and cancel stay off until a grid row is selected.
        btnDel.Enabled = False
        btnCancel.Enabled = False
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim user_id As String = txtuser_id.Text.Trim()
        Dim id_card As String = txtid_card.Text.Trim()
        Dim first_name As String = txtfirst_name.Text.Trim()
        Dim last_name As String = txtlast_name.Text.Trim()
        Dim prefix_name As String = cbxprefix_name.Text.Trim()
        Dim address As String = txt_address.Text.Trim()
        Dim username As String = txt_username.Text.Trim()
        Dim password As String = txt_password.Text.Trim()
        Dim user_type As String = cbxuser_type.Text

        If String.IsNullOrEmpty(prefix_name) Then
            MessageBox.Show("โปรดกรอก คำหน้าชื่อ")
            Return
        End If


        If String.IsNullOrEmpty(first_name) Then
            MessageBox.Show("โปรดกรอก ชื่อ")
            Return
        End If

        If String.IsNullOrEmpty(id_card) Then
            MessageBox.Show("โปรดกรอก เลขประจำตัวประชาชน")
            Return
        End If

        If String.IsNullOrEmpty(user_type) Then
            MessageBox.Show("โปรดกรอก ตำแหน่ง")
            Return
        End If

        If String.IsNullOrEmpty(username) Then
            MessageBox.Show("โปรดกรอก username")
            Return
        End If

        If String.IsNullOrEmpty(password) Then
            MessageBox.Show("โปรดกรอก รหัสผ่าน")
            Return
        End If

        ' Looks for another user with the same username, excluding this user_id, so an update
        ' keeps its own name; any non-empty result blocks the save.
        Dim chkUser As String = Get_Value("select user_id from [user] where username='" & username.Replace("'", "''") & "' and user_id<>'" & user_id.Replace("'", "''") & "'")
        If Not String.IsNullOrEmpty(chkUser) Then
            MessageBox.Show("username ซ้ำ")
            Return
        End If

        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If

        ' An empty txtMode means a new record; the grid click sets it to "edit".
        If String.IsNullOrEmpty(txtMode.Text) Then
            Sql = "INSERT INTO [user](user_id,id_card,first_name,last_name,prefix_name,address,username,password,user_type,insert_date) "
            Sql = Sql + "values (@user_id,@id_card,@first_name,@last_name,@prefix_name,@address,@username,@password,@user_type,GETDATE()) "
            cmd = New SqlCommand(Sql, _conn)
        Else
            Sql = "UPDATE [user] SET id_card=@id_card,first_name=@first_name,last_name=@last_name,prefix_name=@prefix_name,address=@address,username=@username,password=@password,user_type=@user_type,update_date=GETDATE() "
            Sql = Sql + " WHERE user_id=@user_id "
            cmd = New SqlCommand(Sql, _conn)
        End If

        ' All nine parameters are added in both modes; the UPDATE uses @user_id only in its WHERE
        ' clause.
        cmd.Parameters.Add("@user_id", SqlDbType.NVarChar).Value = user_id
        cmd.Parameters.Add("@id_card", SqlDbType.NVarChar).Value = id_card
        cmd.Parameters.Add("@first_name", SqlDbType.NVarChar).Value = first_name
        cmd.Parameters.Add("@last_name", SqlDbType.NVarChar).Value = last_name
        cmd.Parameters.Add("@prefix_name", SqlDbType.NVarChar).Value = prefix_name
        cmd.Parameters.Add("@address", SqlDbType.NVarChar).Value = address
        cmd.Parameters.Add("@username", SqlDbType.NVarChar).Value = username
        cmd.Parameters.Add("@password", SqlDbType.NVarChar).Value = password
        cmd.Parameters.Add("@user_type", SqlDbType.NVarChar).Value = user_type

        cmd.ExecuteNonQuery()
        MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
        ' Reloads to clear the inputs, generate a new id and refresh the grid.
        Call frmUser_Load(Me, New System.EventArgs)
    End Sub

    Private Sub dgdData_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgdData.CellClick
        ' Clicks with no current row, such as on an empty grid, are ignored.
        If dgdData.CurrentRow Is Nothing Then Exit Sub
        btnCancel.Enabled = True
        btnDel.Enabled = True
        txtMode.Text = "edit"
        Dim RowID As Integer = dgdData.CurrentRow.Index
        Dim user_id = dgdData.Item("user_id", RowID).Value
        Dim Sql = "SELECT * FROM [user] where user_id=@user_id"
        Dim da As SqlDataAdapter = New SqlDataAdapter(Sql, _conn)
        ' The cell value is an Object; a Nothing value is passed as DBNull so the parameter still
        ' has a value.
        da.SelectCommand.Parameters.AddWithValue("@user_id", If(user_id, DBNull.Value))
        Dim dt As DataTable = New DataTable
        da.Fill(dt)

        With dt
            ' If the row no longer exists, the inputs are left as they were, although edit mode is
            ' already set.
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    txtuser_id.Text = .Item("user_id").ToString
                    txtid_card.Text = .Item("id_card").ToString
                    txtfirst_name.Text = .Item("first_name").ToString
                    txtlast_name.Text = .Item("last_name").ToString
                    cbxprefix_name.Text = .Item("prefix_name").ToString
                    txt_address.Text = .Item("address").ToString
                    txt_username.Text = .Item("username").ToString
                    txt_password.Text = .Item("password").ToString
                    cbxuser_type.Text = .Item("user_type").ToString
                End With
            End If
        End With
    End Sub

    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        Dim chk As Boolean = MessageBox.Show("คุณต้องการที่จะลบข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes
        If chk Then
            Dim user_id As String = txtuser_id.Text.Trim()
            If Not String.IsNullOrEmpty(user_id) Then
                If _conn.State = ConnectionState.Closed Then
                    _conn.Open()
                End If
                ' Once a transaction is open on the connection, SqlClient requires each command on
                ' it to carry that transaction, hence the assignment below.
                tr = _conn.BeginTransaction()
                Sql = "DELETE FROM [user] WHERE user_id=@user_id "
                cmd.CommandText = Sql
                cmd.CommandType = CommandType.Text
                cmd.Connection = _conn
                cmd.Transaction = tr
                ' Clears parameters left on cmd by a previous save, which would otherwise remain
                ' alongside @user_id.
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@user_id", SqlDbType.VarChar).Value = user_id
                Try
                    cmd.ExecuteNonQuery()
                    tr.Commit()
                Catch ex As Exception
                    ' On failure the delete is undone and the error text is shown; the form still
                    ' reloads afterwards.
                    tr.Rollback()
                    MessageBox.Show(ex.Message)
                End Try
            End If
            ' Reloads whether or not a delete ran, clearing the selection and edit mode.
            Call frmUser_Load(Me, New System.EventArgs)
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call frmUser_Load(Me, New System.EventArgs)
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim keyword As String = txtSearch.Text.Trim()
        searchData(keyword)
    End Sub

    Private Sub txtid_card_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtid_card.KeyPress
        checkNumber(e)
    End Sub

    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
        ' Enter in the search box runs the same trimmed search as the search button.
        If e.KeyCode = Keys.Enter Then
            Dim keyword As String = txtSearch.Text.Trim()
            searchData(keyword)
        End If
    End Sub
End Class

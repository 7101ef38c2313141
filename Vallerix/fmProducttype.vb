' Maintains the producttype table, whose rows each hold an id and a name, through a grid, two text
' fields and save, delete, cancel and exit buttons. Loading and every finished action run the same
' steps: connect, clear the fields and set a new id, then list all rows. Clicking a grid row loads
' that record and switches the form to edit mode. Save inserts a row when the mode field is empty
' and updates one otherwise. Delete runs inside a transaction and reuses the shared command
' object.
Imports System.Data.SqlClient
Public Class fmProducttype
    ''' <summary>
    ''' Shared by save and delete, so it may still hold parameters from an earlier save.
    ''' </summary>
    Dim cmd As New SqlCommand
    Dim Sql As String
    Dim tr As SqlTransaction
    Private Sub frmProducttype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        resetForm()
        searchData("")
    End Sub
    Private Sub searchData(ByVal keyword As String)
        ' The always-true "1=1" lets the optional filter be appended with a plain "and".
        Dim Sql As String = "SELECT prodt_id,prodt_name" & _
                            " FROM producttype" & _
                            " where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            Sql &= " and (prodt_id like @keyword " & _
                    " or prodt_name like @keyword ) "
        End If
        Dim da As New SqlDataAdapter(Sql, _conn)
        If Not String.IsNullOrEmpty(keyword) Then
            ' The keyword is wrapped in wildcards, so "ab" becomes "%ab%" and matches id or name
            ' text anywhere; an empty keyword lists every row.
            da.SelectCommand.Parameters.Add("@keyword", SqlDbType.NVarChar).Value = "%" & keyword & "%"
        End If
        Dim dt As New DataTable
        da.Fill(dt)
        dgdData.DataSource = dt
    End Sub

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
        ' Fills the id with the value GenIDNumber derives from the existing ids, ordered highest
        ' first.
        txtProdt_id.Text = GenIDNumber("SELECT prodt_id as id FROM producttype order by prodt_id desc ")
        ' Delete and cancel stay off until a grid row is picked.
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
        ' A non-empty mode field makes the next save an update instead of an insert.
        txtMode.Text = "edit"

        Dim rowNo As Integer = dgdData.CurrentRow.Index
        Dim id = dgdData.Item("prodt_id", rowNo).Value
        ' Both sides are compared as text, so a grid id of 5 is sent as "5".
        Dim Sql = "SELECT * FROM producttype where convert(varchar,prodt_id)=@id"
        Dim da As New SqlDataAdapter(Sql, _conn)
        da.SelectCommand.Parameters.Add("@id", SqlDbType.VarChar).Value = Convert.ToString(id)
        Dim dt As New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                txtProdt_id.Text = .Item("prodt_id")
                txtProdt_name.Text = .Item("prodt_name")
            End With
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Id As String = txtProdt_id.Text.Trim
        Dim name As String = txtProdt_name.Text.Trim
        If String.IsNullOrEmpty(Id) Then
            MessageBox.Show("โปรดกรอก รหัส")
        ElseIf String.IsNullOrEmpty(name) Then
            MessageBox.Show("โปรดกรอก ชื่อ")
        Else
            If _conn.State = ConnectionState.Closed Then
                _conn.Open()
            End If
            ' The mode field is empty after a reset unless a grid row has set it, so a new entry
            ' inserts and a picked row updates.
            If String.IsNullOrEmpty(txtMode.Text) Then
                Sql = "INSERT INTO producttype(prodt_id,prodt_name) "
                Sql &= "values (@prodt_id,@prodt_name) "
                cmd = New SqlCommand(Sql, _conn)
            Else
                Sql = "UPDATE producttype SET prodt_name=@prodt_name "
                Sql &= " WHERE prodt_id=@prodt_id "
                cmd = New SqlCommand(Sql, _conn)
            End If
            ' The id text must convert to an integer when the command runs; an update whose id
            ' matches no row changes nothing.
            cmd.Parameters.Add("@prodt_id", SqlDbType.Int).Value = Id
            cmd.Parameters.Add("@prodt_name", SqlDbType.NVarChar).Value = name
            cmd.ExecuteNonQuery()
            MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว", "ยืนยันข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.None)
            ' Reruns the load steps so the grid shows the saved data and the form returns to
            ' insert mode.
            frmProducttype_Load(Me, New System.EventArgs)
        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If MessageBox.Show("คุณต้องการที่จะลบข้อมูลหรือไม่", "ยืนยันข้อมูล", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Dim Id As String = txtProdt_id.Text.Trim
            If Not String.IsNullOrEmpty(Id) Then
                If _conn.State = ConnectionState.Closed Then
                    _conn.Open()
                End If

                tr = _conn.BeginTransaction()
                Sql = "DELETE FROM producttype WHERE prodt_id=@prodt_id "
                Try
                    With cmd
                        .CommandText = Sql
                        .CommandType = CommandType.Text
                        .Connection = _conn
                        .Transaction = tr
                        ' Clearing is required because the shared command may still carry
                        ' @prodt_id and @prodt_name from a save.
                        .Parameters.Clear()
                        .Parameters.Add("@prodt_id", SqlDbType.Int).Value = Id
                        .ExecuteNonQuery()
                    End With
                    tr.Commit()
                Catch ex As Exception
                    ' On any error the delete is undone and the message is shown; the form is
                    ' still reloaded afterwards.
                    tr.Rollback()
                    MessageBox.Show(ex.Message)
                End Try
            End If
            frmProducttype_Load(Me, New System.EventArgs)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmProducttype_Load(Me, New System.EventArgs)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        ' Opens the index form as a child of the home window after this one closes.
        Dim frm As New fmIndex
        frm.MdiParent = fmHome
        frm.Show()
    End Sub

End Class

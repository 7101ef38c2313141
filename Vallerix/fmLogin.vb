''' <summary>
''' Login window, the program's main form: checks the pair against the user table, opens fmHome
''' and hides itself until logout shows it again.
''' </summary>
Public Class fmLogin

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim username As String = txtUsername.Text.Trim()
        Dim password As String = txtPassword.Text.Trim()
        If String.IsNullOrEmpty(username) Then
            MessageBox.Show("โปรดกรอก username")
            Return
        End If
        If String.IsNullOrEmpty(password) Then
            MessageBox.Show("โปรดกรอก รหัสผ่าน")
            Return
        End If

        Dim adapter As New lanvatiaTableAdapters.userTableAdapter
        For Each row As lanvatia.userRow In adapter.GetData()
            If row.username = username AndAlso row.password = password Then
                _function.user_id = row.user_id
                _function.user_name = row.prefix_name & row.first_name & " " & row.last_name
                _function.user_type = row.user_type
                txtPassword.Text = Nothing
                Me.Hide()
                AddHandler fmHome.FormClosed, AddressOf fmHome_FormClosed
                fmHome.Show()
                Return
            End If
        Next
        MessageBox.Show("username หรือ รหัสผ่าน ไม่ถูกต้อง")
    End Sub

    ''' <summary>
    ''' Closing the main window ends the program; logout shows this window first, so it stays.
    ''' </summary>
    Private Sub fmHome_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        If Not Me.Visible Then Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class

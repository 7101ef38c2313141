''' <summary>
''' Each menu button calls _function.closeAllForm, then creates a new child form, makes fmHome its
''' MDI parent and shows it inside that window. On load, user_type from _function decides whether
''' btnMenu3 and btnMenu6 stay visible.
''' </summary>
Public Class fmIndex
    Private Sub btnMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu1.Click

        ' This is called before the new form exists, so it cannot close the form this handler
        ' opens.
        _function.closeAllForm()
        Dim temp As New fmProduct
        temp.MdiParent = fmHome
        temp.Show()
    End Sub

    Private Sub btnMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu2.Click

        _function.closeAllForm()
        Dim temp As New fmCustomer
        temp.MdiParent = fmHome
        temp.Show()
    End Sub

    Private Sub btnMenu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu3.Click
        _function.closeAllForm()
        Dim temp As New fmProducttype
        temp.MdiParent = fmHome
        temp.Show()
    End Sub

    Private Sub btnMenu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu4.Click
        _function.closeAllForm()
        Dim temp As New fmOrder
        temp.MdiParent = fmHome
        temp.Show()
    End Sub

    Private Sub btnMenu5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu5.Click
        _function.closeAllForm()
        Dim temp As New fmBill
        temp.MdiParent = fmHome
        temp.Show()
    End Sub

    Private Sub btnMenu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub fmIndex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Equals is a case-sensitive ordinal comparison, so any value but exactly "admin", such as
        ' "Admin", hides both buttons.
        If Not _function.user_type.Equals("admin") Then
            btnMenu3.Visible = False
            btnMenu6.Visible = False
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler, not btnMenu6_Click, is the one wired to btnMenu6.Click, and it opens fmUser.
    ''' </summary>
    Private Sub btnMenu6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu6.Click
        _function.closeAllForm()
        Dim temp As New fmUser
        temp.MdiParent = fmHome
        temp.Show()
    End Sub
End Class
